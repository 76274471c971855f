#!/usr/bin/env bash
# Builds the program, the board stand-in and the tests, and runs the tests under Mono and Xvfb.
set -e
root=$(cd "$(dirname "$0")/.." && pwd)
gcc -shared -fPIC -O2 -o "$root/stubs/modemlines/libmodemlines.so" "$root/stubs/modemlines/modemlines.c" -ldl
export LD_PRELOAD="$root/stubs/modemlines/libmodemlines.so" MONO_IOMAP=all
xvfb-run -a -s "-screen 0 1600x1000x24" dotnet test "$root/tests/ALLETO.Tests/ALLETO.Tests.vbproj" -nologo "$@"
