#!/usr/bin/env bash
# Builds the program and its tests, then runs the tests under Mono with the stand-ins up; the
# results are written to tests/results.xml.
set -euo pipefail
cd "$(dirname "$0")"
dotnet build tests/MathsTestForKids.Tests.vbproj -nologo -v q
dotnet build stubs/SqlServer/SqlServer.vbproj -nologo -v q
source stubs/up.sh
mono ~/.nuget/packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe \
    tests/bin/Debug/net48/MathsTestForKids.Tests.dll -noshadow -xml tests/results.xml
