#!/usr/bin/env bash
# Starts RiskAnalysisUpdate, which runs the entries of [FILE] in target.ini beside its exe.
set -u
repo=$(cd "$(dirname "$0")" && pwd)
export MONO_IOMAP=all
exe="$repo/RiskAnalysisUpdate/src/bin/Debug/net48/RiskAnalysisUpdate.exe"
if [ -n "${DISPLAY:-}" ]; then exec mono "$exe" "$@"; else exec xvfb-run -a mono "$exe" "$@"; fi
