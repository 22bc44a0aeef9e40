#!/bin/sh
# Stand-in for the robotics controller board and its USB serial adapter: a pseudo-terminal
# pair whose device end is linked as PORT, so the program's port lists show it; every byte
# that arrives at the board end is added to RECORD in hex, one byte a line.
# Usage: board.sh [PORT] [RECORD]   (defaults: /dev/ttyUSB42 /tmp/board.hex)
PORT=${1:-/dev/ttyUSB42}
RECORD=${2:-/tmp/board.hex}
: > "$RECORD"
exec socat -u PTY,link="$PORT",raw,echo=0 SYSTEM:"stdbuf -o0 od -An -v -tx1 -w1 >> '$RECORD'"
