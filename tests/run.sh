#!/bin/bash
# Builds the program and its tests, then runs the tests under Mono and Xvfb in culture es-ES.
set -eo pipefail
cd "$(dirname "$0")/.."
dotnet build tests/MuestreoEstadistico.Tests -nologo -v q
export LANG=es_ES.UTF-8 MONO_IOMAP=all
runner="${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe"
set +e
xvfb-run -a -s "-screen 0 1280x1024x24" mono "$runner" tests/MuestreoEstadistico.Tests/bin/Debug/net48/MuestreoEstadistico.Tests.dll -noshadow "$@" | tee /tmp/muestreo-tests.log
code=${PIPESTATUS[0]}
set -e
# The runner's summary as a plain count line.
grep -o 'Total: [0-9]*, Errors: [0-9]*, Failed: [0-9]*, Skipped: [0-9]*' /tmp/muestreo-tests.log |
  awk -F'[:,] ' '{ printf "tests: %d passed, %d failed, %d skipped\n", $2-$4-$6-$8, $4+$6, $8 }'
exit $code
