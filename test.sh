#!/bin/bash
# Builds the site and the tests and runs every test; the suite starts its own copy of the site
# (start.sh, port 8090) and stops it after.
set -uo pipefail
cd "$(dirname "$0")"
log=$(mktemp)
dotnet build src/App.vbproj -nologo -v q || exit 1
dotnet test tests/Tests.vbproj 2>&1 | tee "$log"
status=${PIPESTATUS[0]}
sed -n 's/.*Failed: *\([0-9]*\), Passed: *\([0-9]*\),.*/\2 passed, \1 failed/p' "$log"
exit "$status"
