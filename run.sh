#!/bin/bash
# Builds and starts the program in run/ with the device stand-ins on pty pairs (COM4: control board,
# COM5: force gauge). "./run.sh" starts the service program, "./run.sh Pruefung" the test station.
# Without a display it runs under xvfb-run.
set -e
cd "$(dirname "$0")"
for p in src/LANVOBEXMELRETIX.vbproj stubs/Board/Board.vbproj stubs/ForceGauge/ForceGauge.vbproj; do
    dotnet build "$p" -v q -nologo > /dev/null
done
mkdir -p run
[ -n "$DISPLAY" ] || XVFB="xvfb-run -a -s \"-screen 0 1400x1000x24\""
cd run
eval ../stubs/devices.sh run . $XVFB mono ../src/bin/Debug/net48/LANVOBEXMELRETIX.exe "$@"
