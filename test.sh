#!/usr/bin/env bash
# Builds Enterprise.sln and runs every test assembly under Mono and Xvfb; exits non-zero on any failure.
set -uo pipefail
cd "$(dirname "$0")"
export MONO_IOMAP=all LANG=C.UTF-8
dotnet restore Enterprise.sln || exit 1
dotnet build Enterprise.sln --no-restore -c Debug -nologo -clp:ErrorsOnly || exit 1
runner="${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3/tools/net472/xunit.console.exe"
passed=0; failed=0; status=0
for dll in tests/*/bin/Debug/net48/*.Tests.dll; do
  out=$(xvfb-run -a mono "$runner" "$dll" -noappdomain 2>&1); rc=$?
  echo "$out"
  [ $rc -eq 0 ] || status=1
  totals=$(echo "$out" | grep -E '^\s+[^ ]+\s+Total: ' | tail -1)
  t=$(echo "$totals" | sed -nE 's/.*Total: ([0-9]+).*/\1/p'); f=$(echo "$totals" | sed -nE 's/.*Failed: ([0-9]+).*/\1/p')
  e=$(echo "$totals" | sed -nE 's/.*Errors: ([0-9]+).*/\1/p'); k=$(echo "$totals" | sed -nE 's/.*Skipped: ([0-9]+).*/\1/p')
  [ -n "$t" ] || { status=1; echo "no test result from $dll"; continue; }
  passed=$((passed + t - ${f:-0} - ${k:-0})); failed=$((failed + ${f:-0} + ${e:-0}))
done
echo "$passed passed, $failed failed"
exit $status
