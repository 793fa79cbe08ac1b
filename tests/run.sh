#!/usr/bin/env bash
# Builds the site and the tests, starts the site on TEST_PORT, runs the tests under Mono, stops the site.
# Last line: N passed, N failed.
set -uo pipefail
cd "$(dirname "$0")/.."
bash build.sh || exit 1
dotnet build tests/Tests.vbproj -nologo -v q -clp:ErrorsOnly || exit 1
export SITE_PORT=${TEST_PORT:-8181}
bash start.sh > /dev/null || exit 1
trap 'SITE_PORT=$SITE_PORT bash start.sh stop' EXIT
export SITE_URL="http://127.0.0.1:$SITE_PORT"
runner=$(find ~/.nuget/packages/xunit.runner.console/2.9.3 -name xunit.console.exe -path '*net472*' | head -1)
MONO_IOMAP=all mono "$runner" tests/bin/Tests.dll -noshadow -parallel none "$@" | tee ".run/$SITE_PORT/tests.log"
line=$(grep -E "Total: [0-9]+" ".run/$SITE_PORT/tests.log" | tail -1)
total=$(echo "$line" | sed -E 's/.*Total: ([0-9]+).*/\1/'); failed=$(echo "$line" | sed -E 's/.*Failed: ([0-9]+).*/\1/')
errors=$(echo "$line" | sed -E 's/.*Errors: ([0-9]+).*/\1/'); skipped=$(echo "$line" | sed -E 's/.*Skipped: ([0-9]+).*/\1/')
[ -n "$line" ] || { echo "0 passed, 1 failed"; exit 1; }
echo "$((total - failed - skipped)) passed, $((failed + errors)) failed"
[ "$((failed + errors))" = 0 ]
