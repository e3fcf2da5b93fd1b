#!/usr/bin/env bash
# Stand-in for the evaluation board on a serial port: builds the board program and the ioctl
# library, links a pseudo-serial port (BOARD_PORT) to the board with socat, runs the command it
# is given with the library preloaded, and stops the link. The board logs each command it gets
# to BOARD_LOG.
set -eu
here=$(cd "$(dirname "$0")" && pwd)
export BOARD_PORT=${BOARD_PORT:-/dev/ttyUSB0}
export BOARD_LOG=${BOARD_LOG:-${TMPDIR:-/tmp}/board.log}

dotnet build -nologo -v q "$here/Board" -o "$here/bin" >&2
gcc -shared -fPIC -o "$here/bin/ptyioctl.so" "$here/ptyioctl.c" -ldl
: > "$BOARD_LOG"
echo "board log: $BOARD_LOG" >&2

socat "pty,raw,echo=0,link=$BOARD_PORT" EXEC:"mono $here/bin/Board.exe $BOARD_LOG" &
link=$!
trap 'exec 3<&-; kill $link 2>/dev/null; wait $link 2>/dev/null || true' EXIT
while [ ! -e "$BOARD_PORT" ]; do kill -0 $link; sleep 0.1; done
# Hold the port open, so that the link stays up when the program closes the port.
exec 3<>"$BOARD_PORT"

LD_PRELOAD="$here/bin/ptyioctl.so" "$@"
