#!/bin/sh
# Builds ptyshim.so (LD_PRELOAD shim letting Mono's SerialPort open a pty) next to this script.
set -e
cd "$(dirname "$0")"
gcc -shared -fPIC -O2 -Wall -o ptyshim.so ptyshim.c -ldl
