#!/usr/bin/env bash
# Stand-in for the radio, a device that is not on this machine. It makes a pseudo-terminal that
# plays the radio's serial port, linked at ./COM3 (the port name the designer sets) or at the path
# given with --port, and prints every CAT command that reaches it, one to a line, while it runs
# the command it is given with stubs/ptyserial.so preloaded; it stops when that command ends.
# The radio never answers: the program only writes to it.
# Usage: stubs/radio.sh [--port PATH] COMMAND [ARG...]
set -u
here=$(cd "$(dirname "$0")" && pwd)
port=COM3
if [ "${1:-}" = --port ]; then port=$2; shift 2; fi
[ $# -gt 0 ] || { echo "usage: $0 [--port PATH] COMMAND [ARG...]" >&2; exit 2; }
if [ ! -f "$here/ptyserial.so" ] || [ "$here/ptyserial.c" -nt "$here/ptyserial.so" ]; then
  gcc -shared -fPIC -o "$here/ptyserial.so" "$here/ptyserial.c" -ldl || exit 1
fi
rm -f "$port"
socat -u "PTY,raw,echo=0,link=$port" STDOUT > >(while IFS= read -r -d ';' command; do
  printf '%s;\n' "$command"; done) &
radio=$!
for _ in $(seq 50); do [ -e "$port" ] && break; sleep 0.1; done
LD_PRELOAD="$here/ptyserial.so${LD_PRELOAD:+:$LD_PRELOAD}" "$@"
status=$?
kill $radio
wait $radio
exit $status
