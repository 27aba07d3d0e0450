#!/usr/bin/env bash
# Starts the program against the logger stand-in: builds what is missing, puts the stand-in of the
# kind given (zaehler, umwelt, temperatur, impuls; umwelt when none is given) on a pseudo-terminal
# linked at LOGGER_PORT (/dev/ttyUSB0 when unset), starts Logger.exe under Mono with the modem-lines
# library preloaded (under Xvfb where no display is set) and stops the stand-in when the program ends.
set -eu
cd "$(dirname "$0")/.."
kind=${1:-umwelt}
port=${LOGGER_PORT:-/dev/ttyUSB0}
mkdir -p stubs/bin
[ -f stubs/bin/modemlines.so ] || cc -shared -fPIC -o stubs/bin/modemlines.so stubs/modemlines.c -ldl
[ -f src/bin/Debug/net48/Logger.exe ] || dotnet build src
[ -f stubs/LoggerDevice/bin/Debug/net48/LoggerDevice.exe ] || dotnet build stubs/LoggerDevice
socat pty,raw,echo=0,link="$port" EXEC:"mono stubs/LoggerDevice/bin/Debug/net48/LoggerDevice.exe $kind" &
device=$!
trap 'kill $device 2>/dev/null' EXIT
run="env LD_PRELOAD=$PWD/stubs/bin/modemlines.so mono src/bin/Debug/net48/Logger.exe"
if [ -n "${DISPLAY:-}" ]; then $run; else xvfb-run -a $run; fi
