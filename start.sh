#!/bin/bash
# Builds and starts the program with the stand-ins of stubs/ (under Xvfb where there is no display).
set -e
cd "$(dirname "$0")"
dotnet build src/GAMEPURI.vbproj -nologo -v q
mkdir -p stubs/build
gcc -shared -fPIC -o stubs/build/libuser32.so stubs/user32.c
bash stubs/printers.sh
export LD_LIBRARY_PATH="$PWD/stubs/build${LD_LIBRARY_PATH:+:$LD_LIBRARY_PATH}" MONO_IOMAP=all
if [ -z "$DISPLAY" ]; then
    exec xvfb-run -a -s "-screen 0 1280x800x24" mono src/bin/Debug/net48/GAMEPURI.exe
fi
exec mono src/bin/Debug/net48/GAMEPURI.exe
