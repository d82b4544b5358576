#!/usr/bin/env bash
# Puts the module stand-in behind a serial port of this machine and waits until stopped:
#   bash stubs/module.sh ADDRESS [REGISTER=VALUE ...]
# The port is the pty link $MODULE_PORT (default /dev/ttyUSB0; making it needs root).
set -e
here=$(cd "$(dirname "$0")" && pwd)
port=${MODULE_PORT:-/dev/ttyUSB0}
dotnet build "$here/ModbusSlave/ModbusSlave.vbproj" -nologo -v q -o "$here/bin"
[ -L "$port" ] && rm -f "$port"
exec socat pty,raw,echo=0,link="$port" EXEC:"mono $here/bin/ModbusSlave.exe $*"
