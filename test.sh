#!/usr/bin/env bash
# Builds the program, the stand-ins and the tests, starts Xvfb, the printer (CUPS with cups-pdf) and the SQL Server stand-in, runs the tests, stops what it started.
set -euo pipefail
cd "$(dirname "$0")"
export MONO_IOMAP=all
dotnet build stubs/SqlServer/SqlServer.vbproj
dotnet build tests/MinoDor.Tests.vbproj
bash ./impresora.sh
datos=$(mktemp -d)
Xvfb :99 -screen 0 1280x1024x24 >/dev/null 2>&1 &
pids=$!
mono stubs/SqlServer/bin/Debug/net48/SqlServer.exe 1433 "$datos" > "$datos/sqlserver.log" 2>&1 &
pids="$pids $!"
trap 'kill $pids 2>/dev/null || true; rm -rf "$datos"' EXIT
for i in $(seq 60); do grep -q listening "$datos/sqlserver.log" && break; sleep 1; done
DISPLAY=:99 XDG_DATA_HOME="$datos" dotnet test tests/MinoDor.Tests.vbproj --no-build
