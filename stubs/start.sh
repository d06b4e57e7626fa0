#!/bin/sh
# Starts the program on this machine: builds the stand-ins when needed, builds the program when
# it is not built, lays out the working folder (the argument, by default ./run) and runs the
# program under Mono from there.
set -e
here=$(cd "$(dirname "$0")" && pwd)
work=${1:-run}
"$here/build.sh"
exe="$here/../src/bin/Debug/net48/WindowsApplication1.exe"
[ -f "$exe" ] || dotnet build "$here/../src/WindowsApplication1.vbproj" -v q
"$here/layout.sh" "$work"
cd "$work"
ODBCSYSINI="$here/build" LD_PRELOAD="$here/build/libwinpaths.so" MONO_IOMAP=all exec mono "$exe"
