#!/usr/bin/env bash
# Builds the program and its tests and runs them under Xvfb, with the module stand-in on a
# pty (/dev/ttyUSB0) and the modem-line shim preloaded, as README says.
set -e
root=$(cd "$(dirname "$0")/.." && pwd)
out="$root/tests/bin/run"
shim=$(bash "$root/stubs/shim.sh")
dotnet build "$root/tests/EasyZ4AI.Tests.vbproj" -nologo -v q -o "$out"
cp -r "${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3/tools/net48/." "$out/"
# Address 3; register 1 packs baud index 3 with address 200, 11 and 29 are negative (-500, -200).
bash "$root/stubs/module.sh" 3 1=968 2=27 3=2 4=6 7=8000 8=20000 11=65036 12=4000 24=2 25=10000 26=20000 29=65336 30=4000 &
module=$!
trap 'kill $module 2>/dev/null; wait $module 2>/dev/null || true' EXIT
for i in $(seq 100); do [ -e /dev/ttyUSB0 ] && break; sleep 0.2; done
export HOME="$root/tests/bin/home" MONO_IOMAP=all
rm -rf "$HOME"; mkdir -p "$HOME"
cd "$out"
set +e
LD_PRELOAD="$shim" timeout 900 xvfb-run -a mono xunit.console.exe EasyZ4AI.Tests.dll -noshadow "$@" | tee "$out/result.txt"
rc=${PIPESTATUS[0]}
grep -o "Total: [0-9]*, Errors: [0-9]*, Failed: [0-9]*, Skipped: [0-9]*" "$out/result.txt" |
  awk -F'[:,] *' '{print $2 - $4 - $6 - $8 " passed, " $4 + $6 " failed, " $8 " skipped"}'
exit $rc
