#!/usr/bin/env bash
# Stand-in for the display device at the far end of the serial line (there is no device here).
# Usage: stubs/display.sh COMMAND...
# Makes a pseudo-terminal (socat) for the program to open as its port, $DISPLAY_STUB_PORT, and
# runs COMMAND with modem.so preloaded, which gives that pty the DTR, RTS and CTS lines of the
# display's handshake. What the display receives is printed and kept in $DISPLAY_STUB_LOG.
# While the file $DISPLAY_STUB_OFF exists the display is off and never raises CTS.
# The pty ends after COMMAND.
set -u
here=$(cd "$(dirname "$0")" && pwd)
[ "$here/modem.so" -nt "$here/modem.c" ] || gcc -shared -fPIC -o "$here/modem.so" "$here/modem.c" -ldl || exit 1
dir=$(mktemp -d)
export DISPLAY_STUB_PORT=$dir/port DISPLAY_STUB_LOG=$dir/received DISPLAY_STUB_OFF=$dir/off
socat -u PTY,link="$DISPLAY_STUB_PORT",rawer SYSTEM:"tee '$DISPLAY_STUB_LOG' >&2" &
trap 'kill $!; rm -rf "$dir"; echo >&2' EXIT
while [ ! -e "$DISPLAY_STUB_LOG" ]; do sleep 0.1; done
exec 3<>"$DISPLAY_STUB_PORT"                           # so that the pty outlasts each close of the port
echo "display stand-in: the port is $DISPLAY_STUB_PORT" >&2
LD_PRELOAD="$here/modem.so" "$@"
