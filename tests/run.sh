#!/bin/bash
# Builds everything and runs the tests, one test class a test host: Mono's WinForms is not always
# steady under a test host (now and then its first window cannot open a display that xdpyinfo
# opens, or the host crashes), so a class whose run fails is run up to twice more before it counts.
set -u
cd "$(dirname "$0")/.."
stubs/native/build.sh
export LANG=C.UTF-8
export LD_LIBRARY_PATH="$PWD/stubs/native/lib"
export LD_PRELOAD="$PWD/stubs/native/lib/libtiocm_shim.so"
dotnet build XC6000.slnx -nologo -v q || exit 1
failed=0
display=100                 # a new display number a run: xvfb-run does not wait for the last server to go
for class in $(sed -n 's/^Public Class \([A-Za-z]*Tests\)$/\1/p' tests/*.vb); do
    for try in 1 2 3; do
        display=$((display + 1))
        timeout 600 xvfb-run -n $display -a dotnet test XC6000.slnx --no-build --filter "FullyQualifiedName~Tests.$class." && continue 2
        echo "tests/run.sh: $class failed (run $try)"
    done
    failed=1
done
exit $failed
