#!/bin/sh
# Starts the stand-in for the generator controller device on a pty pair made with socat:
#   /tmp/ttyHED0 is the program's end (its serial port name), /tmp/ttyHED1 the controller's end.
# Builds stubs/ptyshim.so (the shim for ptys) if missing and the controller into
# stubs/Controller/bin/out/Controller.exe, then runs the controller with
# LD_PRELOAD=stubs/ptyshim.so until it or this script is stopped. Run the program with the same LD_PRELOAD.
# Usage: sh stubs/start-controller.sh [ADDRESS=1] [BAUD=9600] [SEEDFILE]   (CONTROLLER_LOG=1 logs)
set -e
S=$(cd "$(dirname "$0")" && pwd)
[ -f "$S/ptyshim.so" ] || gcc -shared -fPIC -o "$S/ptyshim.so" "$S/ptyshim.c" -ldl
dotnet build "$S/Controller" -o "$S/Controller/bin/out" -v q -nologo >/dev/null
rm -f /tmp/ttyHED0 /tmp/ttyHED1
socat pty,raw,echo=0,link=/tmp/ttyHED0 pty,raw,echo=0,link=/tmp/ttyHED1 &
SOCAT=$!
trap 'kill $SOCAT $CTRL 2>/dev/null; wait' EXIT
trap 'exit 1' INT TERM
while [ ! -e /tmp/ttyHED0 ] || [ ! -e /tmp/ttyHED1 ]; do sleep 0.1; done
unset MONO_IOMAP
LD_PRELOAD="$S/ptyshim.so" mono "$S/Controller/bin/out/Controller.exe" /tmp/ttyHED1 "$@" &
CTRL=$!
wait $CTRL
