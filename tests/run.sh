#!/usr/bin/env bash
# Builds the program, the stand-ins and the tests, then runs the tests under Xvfb with Mono,
# with the modem-line shim preloaded. Prints "N passed, N failed" last; exits 1 on a failure.
set -uo pipefail
root=$(cd "$(dirname "$0")/.." && pwd)
cd "$root"
dotnet build tests/TASNE.Tests.vbproj -nologo -v q || exit 1
dotnet build stubs/Bench/Bench.vbproj -nologo -v q || exit 1
gcc -shared -fPIC -o stubs/shim/modemshim.so stubs/shim/modemshim.c -ldl || exit 1
runner=$(ls ~/.nuget/packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe)
cd tests/bin/Debug/net48
LD_PRELOAD=$root/stubs/shim/modemshim.so SERIAL_READ_NOWAIT=1 MONO_IOMAP=all xvfb-run -a -s "-screen 0 1600x1000x24" \
  mono "$runner" TASNE.Tests.dll -noappdomain -parallel none "$@" 2>&1 | tee /tmp/tasne-tests.log
summary=$(grep -E "^=== TEST EXECUTION SUMMARY|Total: [0-9]+" /tmp/tasne-tests.log | tail -1)
total=$(sed -E 's/.*Total: ([0-9]+).*/\1/' <<<"$summary")
failed=$(sed -E 's/.*Failed: ([0-9]+).*/\1/' <<<"$summary")
errors=$(sed -E 's/.*Errors: ([0-9]+).*/\1/' <<<"$summary")
[[ "$total" =~ ^[0-9]+$ ]] || { echo "0 passed, 1 failed"; exit 1; }
skipped=$(sed -E 's/.*Skipped: ([0-9]+).*/\1/' <<<"$summary")
failed=$((failed + errors))
echo "$((total - failed - skipped)) passed, $failed failed"
[ "$failed" -eq 0 ]
