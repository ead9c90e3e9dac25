#!/usr/bin/env bash
# Builds every part (SQL.slnx) and runs each part's xunit tests under Mono and Xvfb.
set -euo pipefail
cd "$(dirname "$0")"
dotnet build SQL.slnx
runner="${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe"
status=0
for tests in */tests/bin/Debug/net48/*.Tests.dll; do
  xvfb-run -a mono "$runner" "$tests" || status=1
done
exit $status
