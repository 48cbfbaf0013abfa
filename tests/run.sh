#!/usr/bin/env bash
# Builds the program and the tests, then runs them under Xvfb against the module stand-in.
set -e
cd "$(dirname "$0")/.."
gcc -shared -fPIC -O2 -o stubs/device/ptyfix.so stubs/device/ptyfix.c -ldl
dotnet build -nologo tests/EasyZC24DO.Tests.vbproj
PACCHETTI="$(dotnet nuget locals global-packages -l | sed 's/^global-packages: *//')"
RUNNER="$PACCHETTI/xunit.runner.console/2.9.3/tools/net472/xunit.console.exe"
HOME="$(mktemp -d)" LD_PRELOAD="$PWD/stubs/device/ptyfix.so" MONO_IOMAP=all \
  xvfb-run -a mono "$RUNNER" tests/bin/Debug/net48/EasyZC24DO.Tests.dll "$@"
