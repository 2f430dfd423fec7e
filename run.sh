#!/usr/bin/env bash
# Builds and starts "Berechnungen am Dreieck" (needs a display; without one: xvfb-run -a ./run.sh).
set -e
cd "$(dirname "$0")"
source ./env.sh
dotnet build src/frmDreiecke.vbproj -nologo -v q
exec mono src/bin/Debug/net48/frmDreiecke.exe
