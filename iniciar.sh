#!/bin/bash
# Starts Muestreo Estadístico: builds it if needed and runs it under Mono and Xvfb.
# An optional .xls/.xlsx path is handed on to the program.
set -eo pipefail
cd "$(dirname "$0")"
exe=src/bin/Debug/net48/MuestreoEstadistico.exe
[ -f "$exe" ] || dotnet build src/MuestreoEstadstico.vbproj -nologo -v q
export LANG=es_ES.UTF-8 MONO_IOMAP=all
if [ -z "$DISPLAY" ]; then
  exec xvfb-run -a -s "-screen 0 1280x1024x24" mono "$exe" "$@"
fi
exec mono "$exe" "$@"
