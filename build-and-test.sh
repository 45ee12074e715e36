#!/usr/bin/env bash
# Builds the solution and runs every test with Mono under Xvfb; prints "N passed, N failed".
set -uo pipefail
cd "$(dirname "$0")"
export MONO_IOMAP=all LANG=ja_JP.UTF-8
dotnet build Kyuyo.sln -c Release -nologo -v q || exit 1
RUNNER="$(ls -d ~/.nuget/packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe)"
OUT="$(mktemp)"
xvfb-run -a mono "$RUNNER" tests/Kyuyo.Tests/bin/Release/net48/Kyuyo.Tests.dll -noshadow 2>&1 | tee "$OUT"
RC=${PIPESTATUS[0]}
TOTAL=$(grep -oP 'Total: \K[0-9]+' "$OUT" | tail -1); FAILED=$(grep -oP 'Failed: \K[0-9]+' "$OUT" | tail -1)
TOTAL=${TOTAL:-0}; FAILED=${FAILED:-0}
echo "$((TOTAL - FAILED)) passed, ${FAILED} failed"
rm -f "$OUT"
[ "$RC" -eq 0 ] && [ "$TOTAL" -gt 0 ] && [ "$FAILED" -eq 0 ]
