#!/usr/bin/env bash
# Starts the module stand-in: builds the pty preload where missing, makes a pty pair with socat,
# one end linked as the program's port, and runs the stand-in on the other end.
# usage: stubs/device/start.sh [address, default 1]   (PORT=/dev/ttyUSB0 overrides the port name)
set -e
cd "$(dirname "$0")"
ADDR="${1:-1}"
PORT="${PORT:-/dev/ttyUSB0}"
DEV="${DEV:-/tmp/ttyDEV}"
[ -f ptyfix.so ] || gcc -shared -fPIC -O2 -o ptyfix.so ptyfix.c -ldl
[ -f bin/Debug/net48/device.exe ] || dotnet build -nologo -v q device.vbproj
socat pty,raw,echo=0,link="$PORT" pty,raw,echo=0,link="$DEV" &
SOCAT=$!
trap 'kill $SOCAT 2>/dev/null' EXIT
for i in $(seq 50); do [ -e "$DEV" ] && break; sleep 0.1; done
LD_PRELOAD="$PWD/ptyfix.so" mono bin/Debug/net48/device.exe "$DEV" "$ADDR"
