#!/usr/bin/env bash
# Builds every part and runs the tests under Mono and Xvfb; ends on the line "N passed, N failed".
set -u
cd "$(dirname "$0")/.."
for project in tests/Tests.vbproj example/Example.vbproj; do
  dotnet build "$project" -nologo -v q || exit 1
done
runner=$(ls "${NUGET_PACKAGES:-$HOME/.nuget/packages}"/xunit.runner.console/2.9.3/tools/net452/xunit.console.exe)
export MONO_IOMAP=all NUMBER_OF_PROCESSORS=$(nproc)
xvfb-run -a mono "$runner" tests/bin/Debug/net48/Tests.dll -parallel none -noappdomain | tee /tmp/xunit-$$.log
rc=${PIPESTATUS[0]}
summary=$(grep -E 'Total: [0-9]+, Errors' /tmp/xunit-$$.log | tail -1)
rm -f /tmp/xunit-$$.log
[ -n "$summary" ] || { echo "no test totals"; exit 1; }
total=$(echo "$summary" | sed -E 's/.*Total: ([0-9]+).*/\1/')
failed=$(echo "$summary" | sed -E 's/.*Failed: ([0-9]+).*/\1/')
errors=$(echo "$summary" | sed -E 's/.*Errors: ([0-9]+).*/\1/')
skipped=$(echo "$summary" | sed -E 's/.*Skipped: ([0-9]+).*/\1/')
echo "$((total - failed - errors - skipped)) passed, $((failed + errors)) failed"
[ "$rc" -eq 0 ] && [ "$((failed + errors))" -eq 0 ]
