#!/usr/bin/env bash
# Builds the program and runs the tests through Mono under Xvfb; ends with "N passed, N failed".
set -uo pipefail
top=$(cd "$(dirname "$0")/.." && pwd)
results="$top/tests/TestResults"
rm -rf "$results"
export MONO_IOMAP=all
xvfb-run -a dotnet test "$top/tests/ProductCsvImport.Tests.vbproj" --logger "trx;LogFileName=results.trx" --results-directory "$results"
rc=$?
trx=$(ls "$results"/*.trx 2>/dev/null | head -n 1)
if [ -n "$trx" ]; then
  passed=$(sed -n 's/.*<Counters [^>]*passed="\([0-9]*\)".*/\1/p' "$trx")
  failed=$(sed -n 's/.*<Counters [^>]*failed="\([0-9]*\)".*/\1/p' "$trx")
  echo "${passed:-0} passed, ${failed:-0} failed"
fi
exit $rc
