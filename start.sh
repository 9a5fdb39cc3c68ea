#!/usr/bin/env bash
# Builds and starts Crime File System (needs a display: run it under xvfb-run where there is none).
set -euo pipefail
cd "$(dirname "$0")"
dotnet build src/CrimeFileSystem.vbproj -nologo -v q
exec mono src/bin/Debug/net48/CrimeFileSystem.exe
