#!/bin/bash
# Starts the terminal stand-in (stubs/Terminal, a stand-in for the handheld device) in the
# background, joined by socat to a pseudo-terminal linked as LINK, its state in STATEDIR; builds
# the pty shim (stubs/ptyshim/ptyshim.so) and the stand-ins (Terminal, Notepad) first if missing.
#   bash stubs/terminal.sh LINK STATEDIR   start; prints the PID, also kept in STATEDIR/terminal.pid
#   bash stubs/terminal.sh stop STATEDIR   stop it (ends the stand-in; socat then exits and removes LINK)
# Mono then needs LD_PRELOAD=<this folder>/ptyshim/ptyshim.so to open LINK as a serial port, and
# PATH=<this folder>/Notepad:$PATH to find the notepad.exe stand-in.
set -e
here=$(cd "$(dirname "$0")" && pwd)
if [ "$1" = stop ]; then
  pid=$(cat "$2/terminal.pid")
  # Ending socat by a signal can leave LINK behind, so the stand-in is ended and socat exits itself.
  kill $(pgrep -P "$pid") 2>/dev/null || kill "$pid" 2>/dev/null || true
  while ps -o stat= -p "$pid" | grep -qv Z; do sleep 0.1; done
  rm -f "$2/terminal.pid"
  exit 0
fi
link=$1
mkdir -p "$2"
state=$(cd "$2" && pwd)
[ -f "$here/ptyshim/ptyshim.so" ] || bash "$here/ptyshim/build.sh"
for p in Terminal/bin/Debug/net48/Terminal.exe Notepad/bin/Debug/net48/Notepad.exe; do
  [ -f "$here/$p" ] || dotnet build "$here/${p%%/*}" >&2
done
# setsid keeps socat and the stand-in out of the caller's process group and its signals.
setsid socat "PTY,link=$link,raw,echo=0" "EXEC:mono $here/Terminal/bin/Debug/net48/Terminal.exe $state" \
  </dev/null >/dev/null 2>>"$state/terminal.log" &
echo $! > "$state/terminal.pid"
until [ -e "$link" ]; do sleep 0.1; done
echo $!
