#!/bin/sh
# Builds the stand-ins, the program and its tests, then runs the tests under Mono as the program
# runs (needs an X display: run it under xvfb-run -a where there is none).
set -e
here=$(cd "$(dirname "$0")" && pwd)
"$here/build.sh"
dotnet build "$here/../tests/Tests.vbproj"
ODBCSYSINI="$here/build" LD_PRELOAD="$here/build/libwinpaths.so" MONO_IOMAP=all \
    dotnet test "$here/../tests/Tests.vbproj" --no-build
