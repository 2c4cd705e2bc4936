#!/usr/bin/env bash
# Builds the site and the tests, starts the site with its stand-ins on a fresh data folder, runs the tests
# under Mono, stops everything. The last line says "N passed, N failed".
set -e
ROOT=$(cd "$(dirname "$0")" && pwd)
PORT=${SITE_PORT:-8000}
rm -rf "$ROOT/.run/$PORT/data"
dotnet build "$ROOT/tests/WebApp.Tests/WebApp.Tests.vbproj" -nologo -v q
trap '"$ROOT/run.sh" stop' EXIT
"$ROOT/run.sh" start
RUNNER=$(ls ~/.nuget/packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe)
set +e
mono "$RUNNER" "$ROOT/tests/WebApp.Tests/bin/WebApp.Tests.dll" -parallel none -noshadow "$@" | tee "$ROOT/.run/$PORT/tests.log"
set -e
line=$(grep -E "Total: [0-9]+" "$ROOT/.run/$PORT/tests.log" | tail -1)
total=$(echo "$line" | sed -E 's/.*Total: ([0-9]+).*/\1/'); failed=$(echo "$line" | sed -E 's/.*Failed: ([0-9]+).*/\1/')
errors=$(echo "$line" | sed -E 's/.*Errors: ([0-9]+).*/\1/'); skipped=$(echo "$line" | sed -E 's/.*Skipped: ([0-9]+).*/\1/')
[ -n "$line" ] || { total=0; failed=0; errors=1; skipped=0; }
echo "$((total - failed - skipped)) passed, $((failed + errors)) failed"
[ "$total" -gt 0 ] && [ "$((failed + errors))" -eq 0 ]
