#!/usr/bin/env bash
# Builds all three parts and runs every test; ends with one "N passed, N failed" line.
set -u
cd "$(dirname "$0")"
export MONO_IOMAP=all
export PATH="$PWD/stubs:$PATH"
passed=0; failed=0; status=0
log=$(mktemp)

count_dotnet() { # "Passed!  - Failed:     0, Passed:     5, ..."
  local f p
  f=$(grep -oE 'Failed: +[0-9]+' "$log" | tail -1 | grep -oE '[0-9]+'); p=$(grep -oE 'Passed: +[0-9]+' "$log" | tail -1 | grep -oE '[0-9]+')
  passed=$((passed + ${p:-0})); failed=$((failed + ${f:-0}))
}

for example in Oscillography/example NortaVio/example; do
  ls "$example"/*.csproj >/dev/null 2>&1 && { dotnet build "$example" -nologo -v q || status=1; }
done

for proj in Oscillography/tests NortaVio/tests; do
  ls "$proj"/*.csproj >/dev/null 2>&1 || continue
  dotnet test "$proj" -nologo 2>&1 | tee "$log"
  [ "${PIPESTATUS[0]}" -eq 0 ] || status=1
  count_dotnet
done

if dotnet build elSet2/tests/elSet2.Tests.vbproj -nologo -v q; then
  runner=$(ls ~/.nuget/packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe)
  xvfb-run -a mono "$runner" elSet2/tests/bin/Debug/net48/elSet2.Tests.dll -parallel none 2>&1 | tee "$log"
  [ "${PIPESTATUS[0]}" -eq 0 ] || status=1
  total=$(grep -oE 'Total: [0-9]+' "$log" | tail -1 | grep -oE '[0-9]+')
  errors=$(grep -oE 'Errors: [0-9]+' "$log" | tail -1 | grep -oE '[0-9]+')
  fails=$(grep -oE 'Failed: [0-9]+' "$log" | tail -1 | grep -oE '[0-9]+')
  [ -n "$total" ] || status=1
  failed=$((failed + ${errors:-0} + ${fails:-0})); passed=$((passed + ${total:-0} - ${fails:-0}))
else
  status=1
fi
rm -f "$log"
echo "tests: $passed passed, $failed failed"
[ "$failed" -eq 0 ] || status=1
exit $status
