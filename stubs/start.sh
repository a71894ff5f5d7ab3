#!/bin/bash
# Starts the program against the board stand-in (the board is a device, not rebuilt here):
# a socat pty pair stands for the serial line, Board.exe for the board on its far end, and
# modem_lines.so for the cable's modem lines. The program opens its port (COM3 unless
# DAQ_PORT names COM1 or COM2, the port picked in Connection > COM Port) in the current
# directory. When the program ends, the line and the board end too.
# Use: bash stubs/start.sh [READING0 ... READING7]   (the readings of Ch#0 ... Ch#7, 0 ... 255)
set -e
root=$(cd "$(dirname "$0")/.." && pwd)
dotnet build "$root/src/WindowsApplication1.vbproj" -nologo -v q > /dev/null
dotnet build "$root/stubs/Board/Board.vbproj" -nologo -v q > /dev/null
gcc -shared -fPIC -o "$root/stubs/modem_lines.so" "$root/stubs/modem_lines.c" -ldl
socat pty,raw,echo=0,link="${DAQ_PORT:-COM3}" pty,raw,echo=0,link=board &
line=$!
trap 'kill $line $board 2>/dev/null' EXIT
while [ ! -e board ]; do sleep 0.1; done
mono "$root/stubs/Board/bin/Debug/net48/Board.exe" board "$@" &
board=$!
LD_PRELOAD="$root/stubs/modem_lines.so" mono "$root/src/bin/Debug/net48/WindowsApplication1.exe"
