#!/bin/bash
# Starts Muestreo Estadístico with its stand-ins: builds if needed, starts the sign-in server's
# stand-in and the PDF printer queue, and runs the program under Mono (and Xvfb when there is no
# display). An optional .xls/.xlsx path is handed on to the program.
set -eo pipefail
cd "$(dirname "$0")"
exe=src/bin/Debug/net48/MuestreoEstadistico.exe
servidor=stubs/ServidorValidacion/bin/Debug/net48/ServidorValidacion.exe
if [ ! -f "$exe" ] || [ ! -f "$servidor" ]; then
  dotnet build src/MuestreoEstadstico.vbproj -nologo -v q
  dotnet build stubs/ServidorValidacion -nologo -v q
fi
bash stubs/impresora.sh
puerto=${PUERTO_VALIDACION:-8642}
if ! (exec 3<>/dev/tcp/127.0.0.1/$puerto) 2>/dev/null; then
  mono "$servidor" "$puerto" &
  trap "kill $!" EXIT
fi
# The program keeps its server's URL; the proxy setting sends the request to the stand-in.
export LANG=es_ES.UTF-8 MONO_IOMAP=all http_proxy=http://127.0.0.1:$puerto
if [ -z "$DISPLAY" ]; then
  xvfb-run -a -s "-screen 0 1280x1024x24" mono "$exe" "$@"
else
  mono "$exe" "$@"
fi
