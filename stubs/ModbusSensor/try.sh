#!/bin/sh
# Starts rs485 under Xvfb against the sensor stand-in (a stand-in for an RS485 Modbus RTU sensor,
# not a device): a socat pty pair whose near end is /dev/ttyUSB9, the stand-in answering on the
# far end from registers.txt (or the file given), and the pty shim preloaded into the program.
set -e
cd "$(dirname "$0")/../.."
registers=$(realpath "${1:-stubs/ModbusSensor/registers.txt}")
sh stubs/ptyshim/build.sh
dotnet build -v q stubs/ModbusSensor/ModbusSensor.vbproj
dotnet build -v q src/rs485.vbproj
rm -f /dev/ttyUSB9 /tmp/rs485-sensor
socat pty,raw,echo=0,link=/dev/ttyUSB9 pty,raw,echo=0,link=/tmp/rs485-sensor &
sleep 1
mono stubs/ModbusSensor/bin/Debug/net48/ModbusSensor.exe /tmp/rs485-sensor "$registers" > /tmp/rs485-sensor.log &
trap 'kill $(jobs -p) 2>/dev/null; rm -f /dev/ttyUSB9 /tmp/rs485-sensor' EXIT
LD_PRELOAD=$PWD/stubs/ptyshim/ptyshim.so xvfb-run -a -s "-screen 0 3840x1400x24" mono src/bin/Debug/net48/rs485.exe
