#!/usr/bin/env bash
# Builds every part (SQL.slnx), starts the SQLEXPRESS stand-in for the programs' tests,
# runs each part's xunit tests under Mono and Xvfb, and stops the stand-in again.
set -euo pipefail
cd "$(dirname "$0")"
dotnet build SQL.slnx
stand_in=$(bash stubs/SqlExpress/start.sh)
trap '[ -z "$stand_in" ] || kill "$stand_in"' EXIT
runner="${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe"
status=0
for tests in */tests/bin/Debug/net48/*.Tests.dll; do
  xvfb-run -a mono "$runner" "$tests" || status=1
done
exit $status
