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
# The plainest file server for the test station (the paths of src/Config.ini), made when missing:
# one dataset (12), two units of one order in the EKS file, its customer dataset, the result folder.
if [ ! -d run/Fileserver ]; then
    F=run/Fileserver
    mkdir -p $F/Auftraege $F/Pruefdatensaetze $F/EKS "$F/Kundendaten/4711 10.0" $F/Ergebnis
    echo "12 ; Standard AMS1 3kN" > $F/Pruefdatensaetze/Pruefdatensaetze.info
    printf 'MIN_KRAFT = 2.7\nSOLL_KRAFT = 3.0\nMAX_KRAFT = 3.3\n' > $F/Pruefdatensaetze/PD_12.info
    printf '146484;4711_1;10.0;123456;PSQ 1000 AMS1 xyz;1;x;90000%s;%s;12\n' 2 1 1 2 > $F/EKS/Betriebsauftraege.csv
    touch "$F/Kundendaten/4711 10.0/x.am1"
fi
[ -n "$DISPLAY" ] || XVFB="xvfb-run -a -s \"-screen 0 1400x1000x24\""
cd run
eval ../stubs/devices.sh run . $XVFB mono ../src/bin/Debug/net48/LANVOBEXMELRETIX.exe "$@"
