#!/usr/bin/env bash
# The README's test command: builds Slip21 and its tests, starts the stand-ins (stubs/standins.sh)
# and runs the tests with the xunit console runner under Mono in Xvfb.
set -e
cd "$(dirname "$0")/.."
dotnet build tests/Slip21baka.Tests/Slip21baka.Tests.vbproj -c Release -nologo -v q
runner=$(dotnet nuget locals global-packages -l | sed 's/^global-packages: //')/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe
bash stubs/standins.sh xvfb-run -a mono "$runner" tests/Slip21baka.Tests/bin/Release/net48/Slip21baka.Tests.dll "$@"
