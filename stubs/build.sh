#!/usr/bin/env bash
# Builds the native stand-ins into stubs/lib (LD_LIBRARY_PATH points Mono there).
set -e
cd "$(dirname "$0")"
mkdir -p lib
gcc -shared -fPIC -o lib/libmbeDecodeLib.so mbeDecodeLib.c -lm
gcc -shared -fPIC -o lib/libwinmm.so winmm.c
gcc -shared -fPIC -o lib/libptyshim.so ptyshim.c -ldl
