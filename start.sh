#!/bin/sh
# Builds RD2000 and starts it under Mono with the stand-ins from stubs/ in place.
set -e
cd "$(dirname "$0")"
dotnet build src -v q -nologo
out=src/bin/Debug/net48
gcc -shared -fPIC -o $out/libwinmm.so stubs/winmm.c
cp stubs/companion $out/Blue3.exe
cp stubs/companion "$out/Midi Recorder.exe"
PATH="$PWD/stubs:$PATH" exec mono $out/RD2000.exe
