#!/usr/bin/env bash
# Starts MinoDor: builds it, starts the printer (impresora.sh), the SQL Server stand-in (data in stubs/SqlServer/bin/.../data) and, without a display, Xvfb with the openbox window manager.
set -euo pipefail
cd "$(dirname "$0")"
export MONO_IOMAP=all
dotnet build stubs/SqlServer/SqlServer.vbproj
dotnet build src/MinoDor.vbproj
bash ./impresora.sh
mono stubs/SqlServer/bin/Debug/net48/SqlServer.exe &
pids=$!
if [ -z "${DISPLAY:-}" ]; then
  Xvfb :90 -screen 0 1600x1200x24 >/dev/null 2>&1 & pids="$pids $!"; export DISPLAY=:90
  sleep 1; openbox >/dev/null 2>&1 & pids="$pids $!"
fi
trap 'kill $pids 2>/dev/null || true' EXIT
sleep 3
cd src/bin/Debug/net48 && mono MinoDor.exe
