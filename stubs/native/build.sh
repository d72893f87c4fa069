#!/bin/bash
# Mono looks for DllImport "libmbusmaster.dll" as libmbusmaster.dll.so (beside the assembly or on LD_LIBRARY_PATH).
# Builds the native stand-ins into stubs/native/lib (README, .ci/run and the start script call it).
set -e
cd "$(dirname "$0")"
mkdir -p lib
gcc -shared -fPIC -O2 -o lib/libmbusmaster.dll.so mbusmaster.c
gcc -shared -fPIC -O2 -o lib/libkernel32.so kernel32.c
gcc -shared -fPIC -O2 -o lib/libtiocm_shim.so tiocm_shim.c -ldl
