#!/usr/bin/env bash
# Builds the program and its tests, then runs the tests through Mono under Xvfb with xunit's
# console runner (copied beside the tests, so the program's start folder is the tests' folder,
# where INI is); ends with "N passed, N failed".
set -uo pipefail
top=$(cd "$(dirname "$0")/.." && pwd)
out="$top/tests/bin/Debug/net48"
dotnet build "$top/tests/ProductCsvImport.Tests.vbproj" -v q -nologo || exit 1
export MONO_IOMAP=all
cd "$out" && xvfb-run -a mono xunit.console.exe ProductCsvImport.Tests.dll -noappdomain -parallel none -xml "$out/results.xml" "$@"
rc=$?
if [ -f "$out/results.xml" ]; then
  passed=$(grep -o '<assembly [^>]*' "$out/results.xml" | sed -n 's/.* passed="\([0-9]*\)".*/\1/p')
  failed=$(grep -o '<assembly [^>]*' "$out/results.xml" | sed -n 's/.* failed="\([0-9]*\)".*/\1/p')
  echo "${passed:-0} passed, ${failed:-0} failed"
fi
exit $rc
