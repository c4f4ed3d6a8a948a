#!/bin/bash
# Builds the program and its tests, then runs the tests under Mono (xvfb-run gives the forms a
# screen). Prints the runner's summary and a closing line "N passed, N failed".
set -o pipefail
cd "$(dirname "$0")/.."
dotnet build tests/JALMETRO.Tests/JALMETRO.Tests.vbproj -nologo -v q || exit 1
runner="$(dotnet nuget locals global-packages -l | sed 's/^global-packages: //')/xunit.runner.console/2.9.3/tools/net472/xunit.console.exe"
export MONO_IOMAP=all
log=$(mktemp)
timeout 900 xvfb-run -a mono "$runner" tests/JALMETRO.Tests/bin/Debug/net48/JALMETRO.Tests.dll -parallel none "$@" 2>&1 | tee "$log"
rc=$?
line=$(grep -E "Total: [0-9]+, Errors: [0-9]+, Failed: [0-9]+, Skipped: [0-9]+" "$log" | tail -1)
total=$(sed -E 's/.*Total: ([0-9]+).*/\1/' <<< "$line")
errors=$(sed -E 's/.*Errors: ([0-9]+).*/\1/' <<< "$line")
failed=$(sed -E 's/.*Failed: ([0-9]+).*/\1/' <<< "$line")
skipped=$(sed -E 's/.*Skipped: ([0-9]+).*/\1/' <<< "$line")
rm -f "$log"
if [ -z "$line" ]; then echo "0 passed, 1 failed"; exit 1; fi
echo "$((total - failed - skipped)) passed, $((failed + errors)) failed, $skipped skipped"
[ "$rc" -eq 0 ] && [ "$failed" -eq 0 ] && [ "$errors" -eq 0 ]
