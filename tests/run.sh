#!/bin/bash
# Builds the program and its tests, runs them under Mono and Xvfb, and ends with "N passed, N failed".
cd "$(dirname "$0")/.."
dotnet build tests/TelbeTia.Tests -v q -nologo || { echo "0 passed, 1 failed"; exit 1; }
runner="$(ls -d ~/.nuget/packages/xunit.runner.console/2.9.3/tools/net48)/xunit.console.exe"
cd tests/TelbeTia.Tests/bin/Debug/net48
MONO_IOMAP=all timeout 1500 xvfb-run -a -s "-screen 0 1280x1024x24" mono "$runner" TelbeTia.Tests.dll -noappdomain -parallel none 2>&1 | tee /tmp/telbetia-tests.log
line=$(grep -E "Total: [0-9]+" /tmp/telbetia-tests.log | tail -1)
total=$(sed -E 's/.*Total: ([0-9]+).*/\1/' <<<"$line"); errors=$(sed -E 's/.*Errors: ([0-9]+).*/\1/' <<<"$line")
failed=$(sed -E 's/.*Failed: ([0-9]+).*/\1/' <<<"$line"); skipped=$(sed -E 's/.*Skipped: ([0-9]+).*/\1/' <<<"$line")
[ -z "$line" ] && { echo "0 passed, 1 failed"; exit 1; }
echo "$((total - failed - errors - skipped)) passed, $((failed + errors)) failed"
[ "$((failed + errors))" = 0 ]
