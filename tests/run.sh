#!/usr/bin/env bash
# Builds the program, its stand-ins and the tests, starts the stand-ins and runs every test under
# Mono and Xvfb; ends with the line "N passed, N failed".
set -e
cd "$(dirname "$0")/.."
bash stubs/start.sh
dotnet build tests/TelreDor.Tests.vbproj -v q -nologo
out=tests/bin/Debug/net48
cp "$(dotnet nuget locals global-packages -l | sed "s/^[^:]*: *//")"/xunit.runner.console/2.9.3/tools/net472/* "$out"/
set +e
MONO_IOMAP=all xvfb-run -a mono "$out"/xunit.console.exe "$out"/TelreDor.Tests.dll -parallel none | tee "$out"/xunit.log
code=${PIPESTATUS[0]}
sed -n 's/.*Total: \([0-9]*\), Errors: \([0-9]*\), Failed: \([0-9]*\), Skipped: \([0-9]*\).*/\1 \2 \3 \4/p' "$out"/xunit.log | tail -1 |
  { read -r total errors failed skipped; echo "$((total - failed - skipped)) passed, $((failed + errors)) failed"; }
exit $code
