#!/usr/bin/env bash
# Board stand-in, part 2 of 2: there is no controller board here, so this links a pair of
# pseudo-terminals with socat. One end is named like a serial port that the program lists
# (BOARD_PORT, /dev/ttyUSB0 unless set); the other end (BOARD_SIDE, a new temporary path unless set)
# is the board's side: what the program sends can be read there, and what is written there the
# program receives.
# It builds modemlines.c, runs the command it is given with that library preloaded and both names
# in its environment, then ends socat.
# Usage: stubs/board.sh COMMAND [ARGS...]
set -e
here=$(cd "$(dirname "$0")" && pwd)
export BOARD_PORT=${BOARD_PORT:-/dev/ttyUSB0}
work=$(mktemp -d)
export BOARD_SIDE=${BOARD_SIDE:-$work/board}
gcc -shared -fPIC -O2 -o "$work/modemlines.so" "$here/modemlines.c" -ldl
socat "pty,raw,echo=0,link=$BOARD_PORT" "pty,raw,echo=0,link=$BOARD_SIDE" &
socat_pid=$!
trap 'kill $socat_pid 2>/dev/null; wait $socat_pid 2>/dev/null || true; rm -rf "$work"' EXIT
for _ in $(seq 50); do
  [ -e "$BOARD_PORT" ] && [ -e "$BOARD_SIDE" ] && break
  sleep 0.1
done
LD_PRELOAD="$work/modemlines.so${LD_PRELOAD:+:$LD_PRELOAD}" "$@"
