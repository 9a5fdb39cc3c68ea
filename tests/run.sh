#!/usr/bin/env bash
# Builds the program and its tests, starts the SQL Server stand-in on an empty database, then runs
# the tests under Mono and Xvfb.
set -euo pipefail
cd "$(dirname "$0")/.."
dotnet build tests/CrimeFileSystem.Tests.vbproj -nologo -v q
data=$(mktemp -d)
server=$(bash stubs/start-sql-server.sh "$data")
trap 'kill $server; rm -rf "$data"' EXIT
runner="${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe"
set +e
# Mono's file dialog opens in the desktop folder and refuses every file while that folder doesn't exist.
XDG_DESKTOP_DIR="$data" xvfb-run -a mono "$runner" tests/bin/Debug/net48/CrimeFileSystem.Tests.dll -parallel none | tee /tmp/crime-file-system-tests.log
status=${PIPESTATUS[0]}
set -e
sed -n 's/.*Total: \([0-9]*\), Errors: \([0-9]*\), Failed: \([0-9]*\), Skipped: \([0-9]*\).*/\1 \2 \3 \4/p' /tmp/crime-file-system-tests.log |
  while read -r total errors failed skipped; do
    echo "$((total - errors - failed - skipped)) passed, $((errors + failed)) failed, $skipped skipped"
  done
exit "$status"
