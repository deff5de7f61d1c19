#!/bin/bash
# Builds everything and runs the tests under Mono, on a private Xvfb display, with the pty shim
# that lets Mono's SerialPort open the terminal stand-in's link.
set -e
cd "$(dirname "$0")/.."
dotnet build BCP8000.slnx -v q -nologo
bash stubs/ptyshim/build.sh
display=:$((90 + RANDOM % 100))
Xvfb $display -screen 0 1280x1024x24 >/dev/null 2>&1 &
xvfb=$!
trap 'kill $xvfb 2>/dev/null' EXIT
sleep 1
cd tests/BCP8000.Tests/bin/Debug/net48
set +e
DISPLAY=$display MONO_IOMAP=all LD_PRELOAD="$PWD/../../../../../stubs/ptyshim/ptyshim.so" \
    mono "$(dotnet nuget locals global-packages -l | sed "s/^global-packages: //")"xunit.runner.console/2.9.3/tools/net48/xunit.console.exe BCP8000.Tests.dll -noshadow | tee /tmp/xunit.$$.log
rc=${PIPESTATUS[0]}
line=$(grep -E "Total: [0-9]+" /tmp/xunit.$$.log | tail -1)
total=$(echo "$line" | sed -E 's/.*Total: ([0-9]+).*/\1/')
failed=$(echo "$line" | sed -E 's/.*Failed: ([0-9]+).*/\1/')
errors=$(echo "$line" | sed -E 's/.*Errors: ([0-9]+).*/\1/')
skipped=$(echo "$line" | sed -E 's/.*Skipped: ([0-9]+).*/\1/')
echo "$((total - failed - skipped)) passed, $((failed + errors)) failed, $skipped skipped"
rm -f /tmp/xunit.$$.log
exit $rc
