#!/bin/sh
# Builds RD2000 and its tests, puts the MIDI stand-in beside them and runs the tests under Mono.
# Needs a display: run it under xvfb-run where there is none.
set -e
cd "$(dirname "$0")"
dotnet build tests -v q -nologo
out=tests/bin/Debug/net48
gcc -shared -fPIC -o $out/libwinmm.so stubs/winmm.c
runner=$(ls "${NUGET_PACKAGES:-$HOME/.nuget/packages}"/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe)
mono "$runner" $out/RD2000.Tests.dll -parallel none -noshadow | tee $out/xunit.log
sed -n 's/.*Total: \([0-9]*\), Errors: \([0-9]*\), Failed: \([0-9]*\), Skipped: \([0-9]*\).*/\1 \2 \3 \4/p' $out/xunit.log |
    awk '{f = $2 + $3; print $1 - f - $4 " passed, " f " failed"} END {exit !(NR && !f)}'
