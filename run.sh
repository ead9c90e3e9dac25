#!/usr/bin/env bash
# Builds a program, starts the SQLEXPRESS stand-in unless one is running, then runs the program under Mono.
# Usage: bash run.sh 002_SQL/src/SQL.vbproj
set -euo pipefail
cd "$(dirname "$0")"
dotnet build -nologo -v q "$1"
bash stubs/SqlExpress/start.sh >/dev/null
exec mono "$(dirname "$1")/bin/Debug/net48/$(basename "$1" .vbproj).exe"
