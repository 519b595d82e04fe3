#!/usr/bin/env bash
# Runs a command with the box stand-in on a serial line: builds what is missing, starts socat with
# stubs/Box on a pseudo-terminal linked at the first free /dev/ttyUSBn (so it is in the program's
# port list), runs the command with modemlines.so preloaded (Mono's SerialPort needs it to open a
# pseudo-terminal), and stops socat when the command ends.
# The command sees BOX_PORT (the port), BOX_READINGS (the readings file, changeable while it runs)
# and BOX_LOG (every line the box received). BOX_READINGS may be set beforehand to another file.
# Usage: stubs/with-box.sh COMMAND [ARGS...]
set -euo pipefail
stubs=$(cd "$(dirname "$0")" && pwd)
box="$stubs/Box/bin/Debug/net48/Box.exe"
[ -f "$box" ] || dotnet build "$stubs/Box" -v q -nologo >&2
[ -f "$stubs/modemlines.so" ] || gcc -shared -fPIC -O2 -o "$stubs/modemlines.so" "$stubs/modemlines.c" -ldl

work=$(mktemp -d)
if [ -z "${BOX_READINGS:-}" ]; then
  cp "$stubs/Box/readings.txt" "$work/readings.txt"
  export BOX_READINGS="$work/readings.txt"
fi
export BOX_LOG="$work/box.log"
: > "$BOX_LOG"
n=0
while [ -e "/dev/ttyUSB$n" ]; do n=$((n + 1)); done
export BOX_PORT="/dev/ttyUSB$n"

echo "Box stand-in on $BOX_PORT; readings in $BOX_READINGS, received lines in $BOX_LOG" >&2
socat "PTY,link=$BOX_PORT,raw,echo=0" "EXEC:mono $box $BOX_READINGS $BOX_LOG" &
socat_pid=$!
stop() { exec 3>&-; kill "$socat_pid" 2>/dev/null || true; wait "$socat_pid" 2>/dev/null || true; rm -rf "$work"; }
trap stop EXIT
for _ in $(seq 50); do [ -e "$BOX_PORT" ] && break; sleep 0.1; done
# Holding the line open keeps socat up while the program closes and opens the port again.
exec 3<>"$BOX_PORT"
status=0
LD_PRELOAD="$stubs/modemlines.so${LD_PRELOAD:+:$LD_PRELOAD}" "$@" 3>&- || status=$?
exit $status
