#!/usr/bin/env bash
# Builds the solution and runs every test with Mono under Xvfb; prints "N passed, N failed".
set -uo pipefail
cd "$(dirname "$0")"
export MONO_IOMAP=all LANG=ja_JP.UTF-8
dotnet build Kyuyo.sln -c Release -nologo -v q || exit 1
# The runner runs beside the tests in its own process domain (-noappdomain), with the tests' settings as its
# config: unloading a test domain under Mono finalizes the forms the tests left behind after their fonts.
BIN=tests/Kyuyo.Tests/bin/Release/net48
cp ~/.nuget/packages/xunit.runner.console/2.9.3/tools/net48/{xunit.console.exe,xunit.runner.*.dll} "$BIN/"
cp "$BIN/Kyuyo.Tests.dll.config" "$BIN/xunit.console.exe.config"
OUT="$(mktemp)"
(cd "$BIN" && timeout 1800 xvfb-run -a mono xunit.console.exe Kyuyo.Tests.dll -noshadow -noappdomain) 2>&1 | tee "$OUT"
# The results are read from the runner's summary: Mono may still end the process with an error while it
# finalizes the forms left behind, after the summary is written.
TOTAL=$(grep -oP 'Total: \K[0-9]+' "$OUT" | tail -1); FAILED=$(grep -oP 'Failed: \K[0-9]+' "$OUT" | tail -1)
ERRORS=$(grep -oP 'Errors: \K[0-9]+' "$OUT" | tail -1)
TOTAL=${TOTAL:-0}; FAILED=${FAILED:-0}; ERRORS=${ERRORS:-1}
echo "$((TOTAL - FAILED)) passed, ${FAILED} failed"
rm -f "$OUT"
[ "$TOTAL" -gt 0 ] && [ "$FAILED" -eq 0 ] && [ "$ERRORS" -eq 0 ]
