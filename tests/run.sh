#!/usr/bin/env bash
# Builds the tests and runs them under Mono in a virtual display, with the printer stand-in up
# and the settings kept in a fresh folder.
set -e
cd "$(dirname "$0")/.."
bash stubs/printer.sh
dotnet build tests/SLARechnerV2.Tests -v q -nologo
export XDG_DATA_HOME=$(mktemp -d) FONTCONFIG_FILE=$PWD/stubs/fonts.conf
runner=$(find ~/.nuget/packages/xunit.runner.console/2.9.3 -name xunit.console.exe -path '*net472*')
xvfb-run -a -s "-screen 0 1280x1024x24" mono "$runner" tests/SLARechnerV2.Tests/bin/Debug/net48/SLARechnerV2.Tests.dll -noshadow
