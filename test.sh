#!/usr/bin/env bash
# Builds the program, the stand-ins and the tests, starts Xvfb and the SQL Server stand-in, runs the tests, stops what it started.
set -euo pipefail
cd "$(dirname "$0")"
export MONO_IOMAP=all
dotnet build tests/MinoDor.Tests.vbproj
Xvfb :99 -screen 0 1280x1024x24 >/dev/null 2>&1 &
pids=$!
trap 'kill $pids 2>/dev/null || true' EXIT
sleep 2
DISPLAY=:99 dotnet test tests/MinoDor.Tests.vbproj --no-build
