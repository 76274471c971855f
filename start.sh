#!/usr/bin/env bash
# Builds and starts the program with the GEN2 board stand-in; stops the stand-in when it exits.
set -e
root=$(cd "$(dirname "$0")" && pwd)
gcc -shared -fPIC -O2 -o "$root/stubs/modemlines/libmodemlines.so" "$root/stubs/modemlines/modemlines.c" -ldl
dotnet build "$root/src/ALLETO.vbproj" -nologo -v q
dotnet build "$root/stubs/Gen2Board/Gen2Board.vbproj" -nologo -v q
cd "$root/src/bin/Debug/net48"
mono "$root/stubs/Gen2Board/bin/Debug/net48/Gen2Board.exe" --dir . --com 5 &
board=$!
trap 'kill $board 2>/dev/null' EXIT
display=()
[ -n "${DISPLAY:-}" ] || display=(xvfb-run -a -s "-screen 0 1600x1000x24")
LD_PRELOAD="$root/stubs/modemlines/libmodemlines.so" MONO_IOMAP=all "${display[@]}" mono ALLETO.exe
