#!/usr/bin/env bash
# Starts the program against the board stand-in: builds both (the ioctl library when missing),
# lays the virtual cable (socat, the program's end at /dev/ttyUSB9), starts the board stand-in on
# the other end, runs the program with the ioctl stand-in preloaded, and stops the stand-ins
# when the program ends.
set -eu
cd "$(dirname "$0")/.."
[ -f stubs/ptyioctl.so ] || gcc -shared -fPIC -o stubs/ptyioctl.so stubs/ptyioctl.c -ldl
dotnet build src
dotnet build stubs/Board
export LD_PRELOAD=$PWD/stubs/ptyioctl.so
board_end=/tmp/evvotor-board
socat pty,raw,echo=0,link=/dev/ttyUSB9 pty,raw,echo=0,link=$board_end &
socat_pid=$! board_pid=
trap 'kill $socat_pid $board_pid 2>/dev/null' EXIT
while [ ! -e $board_end ]; do sleep 0.1; done
mono stubs/Board/bin/Debug/net48/Board.exe $board_end &
board_pid=$!
mono src/bin/Debug/net48/EvvoTor.exe
