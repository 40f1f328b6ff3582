#!/usr/bin/env bash
# Builds the program and its tests, then runs the tests under Mono and a virtual display.
set -eu
cd "$(dirname "$0")"
dotnet build tests/GalbeNo.Tests -nologo -v q
runner="${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe"
xvfb-run -a -s "-screen 0 1280x1024x24" mono "$runner" tests/GalbeNo.Tests/bin/Debug/net48/GalbeNo.Tests.dll
