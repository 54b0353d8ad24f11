#!/usr/bin/env bash
# Starts the stand-in server (stubs/Servicios, 127.0.0.1:8090) and the program for a user:
#   bash start.sh USUARIO
# The window opens on $DISPLAY, or under Xvfb when there is none. The server stops with the program.
set -euo pipefail
cd "$(dirname "$0")"
USUARIO="${1:?Usage: bash start.sh USUARIO}"

dotnet build DalmeVel.sln -c Release -nologo -clp:ErrorsOnly -v q >/dev/null
mono stubs/Servicios/bin/Release/net48/Servicios.exe 8090 stubs/Servicios/bin/Release/net48/datos >/dev/null &
SERVIDOR=$!
trap 'kill $SERVIDOR 2>/dev/null || true' EXIT
sleep 2

# The program writes its files (config, logs, extracted invoices) beside itself.
cd src/bin/Release/net48
if [ -n "${DISPLAY:-}" ]; then
    mono DalmeVel.exe "$USUARIO"
else
    xvfb-run -a mono DalmeVel.exe "$USUARIO"
fi
