#!/bin/bash
# Builds the program and its tests, then runs the tests under Mono and Xvfb in culture es-ES.
set -eo pipefail
cd "$(dirname "$0")/.."
dotnet build tests/MuestreoEstadistico.Tests -nologo -v q
export LANG=es_ES.UTF-8 MONO_IOMAP=all
runner="${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe"
log=/tmp/muestreo-tests.log
set +e
xvfb-run -a -s "-screen 0 1280x1024x24" mono "$runner" tests/MuestreoEstadistico.Tests/bin/Debug/net48/MuestreoEstadistico.Tests.dll -noshadow -diagnostics "$@" > $log 2>&1 &
pid=$!
tail -f --pid=$pid $log &
# Mono now and then hangs while unloading the tests' app domain after the last test; once the
# runner has printed "Finished:", it gets a minute to exit before it is stopped.
espera=0
while kill -0 $pid 2>/dev/null; do
  if grep -q '^  Finished:' $log; then espera=$((espera+1)); fi
  if [ $espera -gt 60 ]; then pkill -f "$runner"; fi
  sleep 1
done
wait $pid
code=$?
set -e
# The runner's summary as a plain count line.
if grep -q 'Total: [0-9]*, Errors' $log; then
  grep -o 'Total: [0-9]*, Errors: [0-9]*, Failed: [0-9]*, Skipped: [0-9]*' $log |
    awk -F'[:,] ' '{ printf "tests: %d passed, %d failed, %d skipped\n", $2-$4-$6-$8, $4+$6, $8 }'
elif grep -q '^  Finished:' $log; then
  # Stopped at exit: the count comes from discovery and the [FAIL] lines.
  total=$(grep -o 'found [0-9]* test cases' $log | grep -o '[0-9]*')
  fallos=$(grep -c '\[FAIL\]' $log || true)
  echo "tests: $((total-fallos)) passed, $fallos failed, 0 skipped (runner stopped at exit)"
  code=$((fallos > 0))
fi
exit $code
