#!/bin/bash
# Starts and stops the device stand-ins (control board, force gauge) on socat pty pairs in a run directory,
# and writes the Mono config that lets SerialPort open a pty there.
#
#   stubs/devices.sh start DIR   pty pairs DIR/COM4<->DIR/board and DIR/COM5<->DIR/gauge, the two stand-ins,
#                                DIR/mono.config, DIR/fonts.conf; prints the environment the program needs; pids in DIR/*.pid
#   stubs/devices.sh stop DIR    ends what start started (by the pids in DIR) and removes the links
#   stubs/devices.sh run DIR CMD...   start, run CMD with that environment, stop when CMD ends
#
# Port names: BOARD_PORT (default COM4), GAUGE_PORT (default COM5). The program must run with DIR as its
# working directory (Mono opens SerialPort("COM4") as the file COM4 there). Logs: DIR/board.log, DIR/gauge.log.
# The force gauge takes its force from DIR/force.txt while that file holds a number (see ForceGauge.vb).
# Build the stand-ins first: dotnet build stubs/Board/Board.vbproj; dotnet build stubs/ForceGauge/ForceGauge.vbproj
set -e
HERE="$(cd "$(dirname "${BASH_SOURCE[0]}")" && pwd)"
BOARD_PORT="${BOARD_PORT:-COM4}"
GAUGE_PORT="${GAUGE_PORT:-COM5}"

# Copy of the Mono config in which the serial helpers set_signal and set_attributes (modem lines, termios and
# custom baud rate, which a pty refuses) become getpid; the last <dllentry> keeps every other function of
# MonoPosixHelper in libMonoPosixHelper.so (Mono takes the library of the last entry given for a map).
mono_config() {
    local lib
    lib="$(dirname "$(readlink -f "$(command -v mono)")")/../lib/libMonoPosixHelper.so"
    lib="$(readlink -f "$lib")"
    sed "s#<dllmap dll=\"MonoPosixHelper\" target=\"\$mono_libdir/libMonoPosixHelper.so\" os=\"!windows\" />#<dllmap dll=\"MonoPosixHelper\" target=\"$lib\" os=\"!windows\">\
<dllentry dll=\"libc.so.6\" name=\"set_signal\" target=\"getpid\"/>\
<dllentry dll=\"libc.so.6\" name=\"set_attributes\" target=\"getpid\"/>\
<dllentry dll=\"$lib\" name=\"open_serial\" target=\"open_serial\"/></dllmap>#" /etc/mono/config > "$1/mono.config"
    grep -q 'name="set_attributes"' "$1/mono.config" || { echo "devices.sh: MonoPosixHelper map not found in /etc/mono/config" >&2; exit 1; }
}

# A fontconfig file in which "Microsoft Sans Serif", the forms' font, is Liberation Sans (its metrics; package
# fonts-liberation2), so the forms come up at their designed size instead of scaled to DejaVu Sans.
fonts_config() {
    cat > "$1/fonts.conf" <<'EOF'
<?xml version="1.0"?>
<!DOCTYPE fontconfig SYSTEM "fonts.dtd">
<fontconfig>
  <include ignore_missing="yes">/etc/fonts/fonts.conf</include>
  <alias binding="same">
    <family>Microsoft Sans Serif</family>
    <prefer><family>Liberation Sans</family></prefer>
  </alias>
</fontconfig>
EOF
}

# background NAME CMD...: starts CMD in DIR with its output in DIR/NAME.log and its pid in DIR/NAME.pid
background() {
    local name="$1"; shift
    (cd "$DIR" && exec "$@" > "$name.log" 2>&1) &
    echo $! > "$DIR/$name.pid"
}

# wait_for TEST...: waits up to 10 s for the test to pass
wait_for() {
    for _ in $(seq 100); do "$@" && return 0; sleep 0.1; done
    echo "devices.sh: gave up waiting for: $*" >&2; exit 1
}

start() {
    for exe in "$HERE/Board/bin/Debug/net48/Board.exe" "$HERE/ForceGauge/bin/Debug/net48/ForceGauge.exe"; do
        [ -f "$exe" ] || { echo "devices.sh: $exe missing (dotnet build it first)" >&2; exit 1; }
    done
    mkdir -p "$DIR"
    mono_config "$DIR"
    fonts_config "$DIR"
    background socat-board socat pty,raw,echo=0,link="$BOARD_PORT" pty,raw,echo=0,link=board
    background socat-gauge socat pty,raw,echo=0,link="$GAUGE_PORT" pty,raw,echo=0,link=gauge
    wait_for test -e "$DIR/board"; wait_for test -e "$DIR/gauge"
    background board mono "$HERE/Board/bin/Debug/net48/Board.exe" board
    background gauge mono "$HERE/ForceGauge/bin/Debug/net48/ForceGauge.exe" gauge --set force.txt
    wait_for grep -q ready "$DIR/board.log"; wait_for grep -q ready "$DIR/gauge.log"
    echo "export MONO_CONFIG=$DIR/mono.config MONO_IOMAP=all FONTCONFIG_FILE=$DIR/fonts.conf   # run the program in $DIR"
}

stop() {
    for name in board gauge socat-board socat-gauge; do
        if [ -f "$DIR/$name.pid" ]; then
            kill "$(cat "$DIR/$name.pid")" 2>/dev/null || true
            rm -f "$DIR/$name.pid"
        fi
    done
    rm -f "$DIR/$BOARD_PORT" "$DIR/board" "$DIR/$GAUGE_PORT" "$DIR/gauge"
}

[ $# -ge 2 ] || { sed -n '5,8p' "$0" >&2; exit 2; }
DIR="$(mkdir -p "$2" && cd "$2" && pwd)"
case "$1" in
    start) start ;;
    stop) stop ;;
    run)
        shift 2
        start > /dev/null
        trap stop EXIT
        MONO_CONFIG="$DIR/mono.config" MONO_IOMAP=all FONTCONFIG_FILE="$DIR/fonts.conf" "$@"
        ;;
    *) sed -n '5,8p' "$0" >&2; exit 2 ;;
esac
