#!/usr/bin/env bash
# Starts the SQL Server stand-in in the background on 127.0.0.1,1433 with the data folder given
# (made from src/Crime_File_System.sql where its database is missing), and waits until it listens.
set -euo pipefail
if (echo >/dev/tcp/127.0.0.1/1433) 2>/dev/null; then
  echo "port 1433 is in use: stop the server there first" >&2
  exit 1
fi
root="$(cd "$(dirname "$0")/.." && pwd)"
dotnet build "$root/stubs/SqlServerStandIn/SqlServerStandIn.vbproj" -nologo -v q >&2
mono "$root/stubs/SqlServerStandIn/bin/Debug/net48/SqlServerStandIn.exe" "$1" "$root/src/Crime_File_System.sql" >&2 &
echo $!
for _ in $(seq 100); do
  (echo >/dev/tcp/127.0.0.1/1433) 2>/dev/null && exit 0
  sleep 0.1
done
echo "the SQL Server stand-in did not start" >&2
exit 1
