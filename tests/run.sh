#!/bin/bash
# Builds the program, the stand-ins and the tests, and runs all tests under Mono and Xvfb. The device
# stand-ins run on pty pairs in the test folder (COM4: control board, COM5: force gauge).
set -e -o pipefail
cd "$(dirname "$0")/.."
for p in stubs/Board/Board.vbproj stubs/ForceGauge/ForceGauge.vbproj tests/MELRETIX.Tests.vbproj; do
    dotnet build "$p" -v q -nologo > /dev/null || dotnet build "$p" -v q -nologo
done
RUNNER="$(find ~/.nuget/packages/xunit.runner.console/2.9.3/tools/net48 -name xunit.console.exe)"
cd tests/bin/Debug/net48
status=0
../../../../stubs/devices.sh run . timeout 1500 xvfb-run -a -s "-screen 0 1400x1000x24" mono --debug "$RUNNER" MELRETIX.Tests.dll -noappdomain -parallel none | tee results.txt || status=$?
grep -o 'Total: [0-9]*, Errors: [0-9]*, Failed: [0-9]*, Skipped: [0-9]*' results.txt | tail -1 |
    awk -F'[:,] *' '{print $2-$4-$6-$8 " passed, " $6+$4 " failed, " $8 " skipped"}'
exit $status
