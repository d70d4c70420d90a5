#!/bin/bash
# Installs, builds and runs the tests under Xvfb, with the printer and user32 stand-ins, in a
# home folder of their own so that a test run keeps out of the user's settings.
set -e
cd "$(dirname "$0")"
bash install.sh > /dev/null
mkdir -p stubs/build
gcc -shared -fPIC -o stubs/build/libuser32.so stubs/user32.c
bash stubs/printers.sh
dotnet build tests/GAMEPURI.Tests.vbproj -nologo -v q
RUNNER=~/.nuget/packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe
export HOME="$(mktemp -d)" LD_LIBRARY_PATH="$PWD/stubs/build" MONO_IOMAP=all
timeout 1200 xvfb-run -a -s "-screen 0 1280x800x24" mono "$RUNNER" tests/bin/Debug/net48/GAMEPURI.Tests.dll -parallel none -noappdomain "$@"
