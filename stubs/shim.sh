#!/usr/bin/env bash
# Builds the modem-line shim (ptyshim.c) and prints its path, for LD_PRELOAD.
here=$(cd "$(dirname "$0")" && pwd)
mkdir -p "$here/bin"
gcc -shared -fPIC -O2 -o "$here/bin/ptyshim.so" "$here/ptyshim.c" -ldl && echo "$here/bin/ptyshim.so"
