#!/usr/bin/env bash
# Starts the SQLEXPRESS stand-in in the background with 社員データ2006.sql, unless one is already running,
# and waits until it answers. Prints the new stand-in's process id (nothing when one was already running).
set -euo pipefail
cd "$(dirname "$0")"
[ -f bin/Debug/net10.0/SqlExpress.dll ] || dotnet build -nologo -v q SqlExpress.vbproj >&2
log=$(mktemp)
nohup dotnet bin/Debug/net10.0/SqlExpress.dll ../../社員データ2006.sql >"$log" 2>&1 &
pid=$!
until grep -q "stand-in ready:" "$log"; do
  if ! kill -0 "$pid" 2>/dev/null; then
    status=0; wait "$pid" || status=$?
    [ "$status" = 3 ] && exit 0
    cat "$log" >&2; exit 1
  fi
  sleep 0.2
done
echo "$pid"
