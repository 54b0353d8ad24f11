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

export MONO_IOMAP=all
if [ -n "${DISPLAY:-}" ]; then
    mono src/bin/Release/net48/DalmeVel.exe "$USUARIO"
else
    xvfb-run -a mono src/bin/Release/net48/DalmeVel.exe "$USUARIO"
fi
