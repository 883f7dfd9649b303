#!/usr/bin/env bash
# The start command: builds, wires the analyser stand-in (stubs/XTC601Analyser) to a serial link
# and starts XTC601 under Mono. socat makes a pair of connected pseudo-terminals: the program's
# end is /dev/ttyUSB-XTC601, which the connection console lists, and the stand-in serves the
# other, in /tmp. The serial-line library (stubs/ptyioctl), under LD_PRELOAD, lets Mono open a
# pseudo-terminal with RTS and DTR set; stubs/notepad stands in for the log viewer.
set -e
cd "$(dirname "$0")"
dotnet build -v q -nologo XTC601.slnx
LIBPTYIOCTL="$PWD/stubs/ptyioctl/libptyioctl.so"
gcc -shared -fPIC -O2 -o "$LIBPTYIOCTL" stubs/ptyioctl/ptyioctl.c -ldl
socat pty,raw,echo=0,link=/dev/ttyUSB-XTC601 pty,raw,echo=0,link=/tmp/ttyUSB-XTC601-analyser &
SOCAT_PID=$!
trap 'kill $ANALYSER_PID $SOCAT_PID 2>/dev/null' EXIT
for _ in $(seq 50); do [ -e /tmp/ttyUSB-XTC601-analyser ] && break; sleep 0.1; done
mono stubs/XTC601Analyser/bin/Debug/net48/XTC601Analyser.exe /tmp/ttyUSB-XTC601-analyser >/dev/null &
ANALYSER_PID=$!
PATH="$PWD/stubs/notepad:$PATH" MONO_IOMAP=all LD_PRELOAD="$LIBPTYIOCTL" mono 003_XTC601/src/bin/Debug/net48/XTC601.exe
