#!/bin/sh
# Builds the native stand-ins in stubs/ into stubs/bin, the folder that LD_LIBRARY_PATH names.
set -e
cd "$(dirname "$0")"
mkdir -p bin
gcc -shared -fPIC -O2 -Wall -o bin/libShell32.so Shell32.c -ldl
gcc -shared -fPIC -O2 -Wall -o bin/libwinmm.so winmm.c
gcc -shared -fPIC -O2 -Wall -o bin/libuser32.so user32.c -ldl
