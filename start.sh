#!/usr/bin/env bash
# Builds and starts EasyZ4AI (under Xvfb when there is no display). With arguments, the module
# stand-in is first put behind /dev/ttyUSB0 with them (address, then REGISTER=VALUE ...):
#   bash start.sh          the program alone
#   bash start.sh 3        the program and a stand-in module at Modbus address 3
set -e
root=$(cd "$(dirname "$0")" && pwd)
shim=$(bash "$root/stubs/shim.sh")
dotnet build "$root/src/EasyZ4AI.vbproj" -nologo -v q -o "$root/src/bin/run"
if [ $# -gt 0 ]; then
  bash "$root/stubs/module.sh" "$@" &
  module=$!
  trap 'kill $module 2>/dev/null; wait $module 2>/dev/null || true' EXIT
  for i in $(seq 100); do [ -e "${MODULE_PORT:-/dev/ttyUSB0}" ] && break; sleep 0.2; done
fi
run=(mono "$root/src/bin/run/EasyZ4AI.exe")
[ -n "$DISPLAY" ] || run=(xvfb-run -a "${run[@]}")
MONO_IOMAP=all LD_PRELOAD="$shim" "${run[@]}"
