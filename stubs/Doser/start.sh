#!/usr/bin/env bash
# Starts the dosing-device stand-in in the background and returns once it is listening.
#   stubs/Doser/start.sh [firmware-out-file]
# It makes:
#   /tmp/mono-pty.config  a copy of /etc/mono/config that lets Mono 6.8 open a pseudo-terminal.
#                         Start the program (and the tests) with MONO_CONFIG=/tmp/mono-pty.config.
#   /dev/ttyUSB0          the program's end of a socat pseudo-terminal pair: pick it in the program.
#   /tmp/doser            the stand-in's end.
#   /tmp/doser.log        the stand-in's output, a line per frame.
#   /tmp/doser.pid, /tmp/doser-socat.pid   the process ids, to stop it:
#       kill "$(cat /tmp/doser.pid)" "$(cat /tmp/doser-socat.pid)"
# The firmware image the program uploads is written to firmware-out-file when one is given.
set -e
here=$(cd "$(dirname "$0")" && pwd)
config=/tmp/mono-pty.config
exe=$here/bin/Debug/net48/Doser.exe

"$here/mono-pty-config.sh"

if [ ! -f "$exe" ] || [ "$here/Doser.vb" -nt "$exe" ]; then
    dotnet build "$here/Doser.vbproj" -nologo -v q > /dev/null
fi

rm -f /tmp/doser.log
socat pty,raw,echo=0,link=/dev/ttyUSB0 pty,raw,echo=0,link=/tmp/doser < /dev/null > /dev/null 2>&1 &
echo $! > /tmp/doser-socat.pid
for i in $(seq 50); do [ -e /dev/ttyUSB0 ] && [ -e /tmp/doser ] && break; sleep 0.1; done

MONO_CONFIG=$config nohup mono "$exe" /tmp/doser "$@" < /dev/null > /tmp/doser.log 2>&1 &
echo $! > /tmp/doser.pid
for i in $(seq 100); do grep -q listening /tmp/doser.log 2> /dev/null && break; sleep 0.1; done
cat /tmp/doser.log
grep -q listening /tmp/doser.log
echo "Start the program with MONO_CONFIG=$config and connect it to /dev/ttyUSB0."
