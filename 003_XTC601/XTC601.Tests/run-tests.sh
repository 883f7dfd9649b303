#!/usr/bin/env bash
# The README's test command: builds, then runs every test under Mono with what the tests need:
# an X display (an Xvfb of its own when DISPLAY is unset), the serial-line library under
# LD_PRELOAD, socat and the analyser stand-in (the tests start their own links), the notepad
# stand-in on PATH and MONO_IOMAP=all. Ends with the line "N passed, N failed".
cd "$(dirname "$0")/../.."
dotnet build -v q -nologo XTC601.slnx || exit 1
LIBPTYIOCTL="$PWD/stubs/ptyioctl/libptyioctl.so"
gcc -shared -fPIC -O2 -o "$LIBPTYIOCTL" stubs/ptyioctl/ptyioctl.c -ldl || exit 1
if [ -z "${DISPLAY:-}" ]; then
    # Xvfb picks a free display itself and writes its number once it is ready; -noreset keeps it
    # from restarting, and refusing clients meanwhile, when the check below disconnects.
    DisplayFile=$(mktemp)
    Xvfb -displayfd 3 -noreset -screen 0 1280x1024x24 -nolisten tcp 3>"$DisplayFile" &
    XVFB_PID=$!
    for _ in $(seq 300); do [ -s "$DisplayFile" ] && break; sleep 0.1; done
    export DISPLAY=:$(head -1 "$DisplayFile")
    rm -f "$DisplayFile"
    xdpyinfo >/dev/null || { echo "Xvfb did not start"; kill $XVFB_PID; exit 1; }
fi
# Output goes to a file, not a pipe: a process a failed run leaves behind would hold a pipe open.
Log=$(mktemp)
PATH="$PWD/stubs/notepad:$PATH" MONO_IOMAP=all LD_PRELOAD="$LIBPTYIOCTL" \
    mono ~/.nuget/packages/xunit.runner.console/2.9.3/tools/net472/xunit.console.exe \
    003_XTC601/XTC601.Tests/bin/Debug/net48/XTC601.Tests.dll -noshadow -parallel none > "$Log" 2>&1
RC=$?
cat "$Log"
[ -n "${XVFB_PID:-}" ] && kill $XVFB_PID && wait $XVFB_PID
grep -o "Total: [0-9]*, Errors: [0-9]*, Failed: [0-9]*, Skipped: [0-9]*" "$Log" | tail -1 |
    awk -F'[:,] *' '{ print $2 - $4 - $6 - $8 " passed, " $4 + $6 " failed" }'
rm -f "$Log"
exit $RC
