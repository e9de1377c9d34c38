#!/bin/sh
# Starts the stand-in GPS module on COM3 and, beside it, the program under Mono (after ./build.sh).
#   ./start.sh [NMEA-FILE [MODULE-REPLY]]
set -e
cd "$(dirname "$0")"
top=$PWD
nmea=$(realpath "${1:-stubs/GpsModule/sample.nmea}")
reply=${2:-PLSR,201,GSW3.5.0_3.5.00.00-SDK-3EP2.01A ,B20101011.9600BPS.LS20026.STANDARD}
cd src/bin/Release/net48
mono "$top/stubs/GpsModule/bin/Release/net48/GpsModule.exe" COM3 "$nmea" "$reply" &
pids=$!
trap 'kill $pids 2>/dev/null; rm -f COM3' EXIT
if [ -z "$DISPLAY" ]; then
    Xvfb :99 -screen 0 1280x1024x24 &
    pids="$pids $!"
    export DISPLAY=:99
    echo "No screen: the window is on the Xvfb display :99"
fi
sleep 1
LD_PRELOAD="$top/stubs/native/bin/libptyshim.so" mono DRANEFEN.exe
