#!/usr/bin/env bash
# Builds the program and starts it with its stand-ins (README: Start).
set -euo pipefail
cd "$(dirname "$0")"
dotnet build src/MathsTestForKids.vbproj -nologo -v q
dotnet build stubs/SqlServer/SqlServer.vbproj -nologo -v q
source stubs/up.sh
exec mono src/bin/Debug/net48/MathsTestForKids.exe
