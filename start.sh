#!/usr/bin/env bash
# Starts the SQL Server stand-in (data in ./data), then builds and starts Crime File System
# (needs a display: run it under xvfb-run where there is none).
set -euo pipefail
cd "$(dirname "$0")"
server=$(bash stubs/start-sql-server.sh data)
trap 'kill $server' EXIT
dotnet build src/CrimeFileSystem.vbproj -nologo -v q
mono src/bin/Debug/net48/CrimeFileSystem.exe
