#!/bin/sh
# Starts the stand-in for the generator controller device on a pty pair made with socat:
#   /tmp/ttyHED0 is the program's end (its serial port name), /tmp/ttyHED1 the controller's end.
# Builds stubs/ptyshim.so (the shim for ptys) if missing and the controller into
# stubs/Controller/bin/out/Controller.exe, then runs the controller with
# LD_PRELOAD=stubs/ptyshim.so until it or this script is stopped. Run the program with the same LD_PRELOAD.
# HED_PTY sets another prefix for the two links (default /tmp/ttyHED).
# Usage: sh stubs/start-controller.sh [ADDRESS=1] [BAUD=9600] [SEEDFILE]   (CONTROLLER_LOG=1 logs)
set -e
S=$(cd "$(dirname "$0")" && pwd)
[ -f "$S/ptyshim.so" ] || gcc -shared -fPIC -o "$S/ptyshim.so" "$S/ptyshim.c" -ldl
dotnet build "$S/Controller" -o "$S/Controller/bin/out" -v q -nologo >/dev/null
P=${HED_PTY:-/tmp/ttyHED}
rm -f ${P}0 ${P}1
socat pty,raw,echo=0,link=${P}0 pty,raw,echo=0,link=${P}1 &
SOCAT=$!
trap 'kill $SOCAT $CTRL 2>/dev/null; wait' EXIT
trap 'exit 1' INT TERM
while [ ! -e ${P}0 ] || [ ! -e ${P}1 ]; do sleep 0.1; done
unset MONO_IOMAP
LD_PRELOAD="$S/ptyshim.so" mono "$S/Controller/bin/out/Controller.exe" ${P}1 "$@" &
CTRL=$!
wait $CTRL
