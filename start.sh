#!/bin/bash
# Builds and starts the program under Mono with the terminal stand-in linked as /dev/ttyUSB0 (its
# state in stubs/Terminal/state). Without a DISPLAY it starts Xvfb on :99 and shows there.
# The stand-in and Xvfb are stopped when the program exits.
set -e
cd "$(dirname "$0")"
root=$PWD
dotnet build BCP8000.slnx -v q -nologo >/dev/null
if [ -z "$DISPLAY" ]; then
    export DISPLAY=:99
    Xvfb $DISPLAY -screen 0 1280x1024x24 >/dev/null 2>&1 &
    xvfb=$!
    echo "Showing on Xvfb display $DISPLAY"
fi
bash stubs/terminal.sh /dev/ttyUSB0 stubs/Terminal/state >/dev/null
trap 'bash "$root/stubs/terminal.sh" stop "$root/stubs/Terminal/state"; [ -n "$xvfb" ] && kill $xvfb' EXIT
cd src/bin/Debug/net48
MONO_IOMAP=all LD_PRELOAD="$root/stubs/ptyshim/ptyshim.so" PATH="$root/stubs/Notepad:$PATH" mono BCP8000.exe
