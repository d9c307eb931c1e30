#!/usr/bin/env bash
# Builds and starts the site (PostgreSQL and Apache, scripts/start.sh), then runs the tests against it.
set -euo pipefail
cd "$(dirname "$0")/.."
scripts/start.sh
log=$(mktemp)
set +e
dotnet test tests/App.Tests/App.Tests.vbproj -nologo | tee "$log"
status=${PIPESTATUS[0]}
set -e
sed -n 's/.*Failed: *\([0-9]*\), Passed: *\([0-9]*\).*/tests: \2 passed, \1 failed/p' "$log"
exit "$status"
