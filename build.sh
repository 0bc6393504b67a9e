#!/usr/bin/env bash
# Builds both programs, the stand-ins and the tests (Debug). Usage: bash build.sh
set -e
cd "$(dirname "$0")"
for p in stubs/SqlServer/SqlServer.vbproj RiskAnalysisUpdate/src/RiskAnalysisUpdate.vbproj \
         tests/RiskAnalysis.Tests/RiskAnalysis.Tests.vbproj tests/RiskAnalysisUpdate.Tests/RiskAnalysisUpdate.Tests.vbproj; do
  [ -f "$p" ] && dotnet build -nologo -v q "$p"
done
if [ -f stubs/Win32/build.sh ]; then
  for out in RiskAnalysis/src/bin/Debug/net48 RiskAnalysisUpdate/src/bin/Debug/net48 \
             tests/RiskAnalysis.Tests/bin/Debug/net48 tests/RiskAnalysisUpdate.Tests/bin/Debug/net48; do
    [ -d "$out" ] && bash stubs/Win32/build.sh "$out"
  done
fi
exit 0
