#!/usr/bin/env bash
# Starts RiskAnalysis: the SQL Server stand-in in the background (it creates the database on first
# use), then the program under mono (inside xvfb-run when there is no display).
# Settings (environment): RISK_HOME  working folder of the program and the stand-in's data (default ./run)
#                         SQL_PORT   TCP port of the SQL Server stand-in (default 14330)
set -u
repo=$(cd "$(dirname "$0")" && pwd)
home=${RISK_HOME:-$repo/run}
port=${SQL_PORT:-14330}
mkdir -p "$home/data"
# First start: place the install settings file where the program looks for it
# (C:\RiskAnalysisInstTemp\RiskAnalysis.ini, which mono resolves under the working folder).
if [ ! -f "$home/data/RiskAnalysis.db" ]; then
  mkdir -p "$home/C:/RiskAnalysisInstTemp"
  cp "$repo/RiskAnalysis/setup/RiskAnalysis.ini" "$home/C:/RiskAnalysisInstTemp/RiskAnalysis.ini"
fi
if ! (exec 3<>/dev/tcp/127.0.0.1/$port) 2>/dev/null; then
  mono "$repo/stubs/SqlServer/bin/Debug/net48/SqlServer.exe" --port "$port" --data "$home/data" \
       --db "$repo/RiskAnalysis/db" --root "$home" > "$home/sqlserver.log" 2>&1 &
  for i in $(seq 1 100); do grep -q ready "$home/sqlserver.log" 2>/dev/null && break; sleep 0.2; done
fi
cd "$home"
# The help file App.config names is relative to the working folder.
ln -sfn "$repo/RiskAnalysis/src/bin/Debug/net48/Help" "$home/Help"
export MONO_IOMAP=all
exe="$repo/RiskAnalysis/src/bin/Debug/net48/RiskAnalysis.exe"
# The process is named after the binary that runs it: run mono under the name RiskAnalysis, as the
# updater looks for a process of that name.
m=$(readlink -f "$(command -v mono)"); mkdir -p "$home/bin"
ln -f "$m" "$home/bin/RiskAnalysis" 2>/dev/null || cp -f "$m" "$home/bin/RiskAnalysis"
if [ -n "${DISPLAY:-}" ]; then exec "$home/bin/RiskAnalysis" "$exe" "$@"; else exec xvfb-run -a "$home/bin/RiskAnalysis" "$exe" "$@"; fi
