#!/usr/bin/env bash
# Builds the game and its tests, then runs the tests under Mono on a virtual display.
set -euo pipefail
cd "$(dirname "$0")"
dotnet build tests/ArmureDeluxe.Tests/ArmureDeluxe.Tests.vbproj -nologo -v quiet
cd tests/ArmureDeluxe.Tests/bin/Debug/net48
timeout 1500 xvfb-run -a mono "${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe" ArmureDeluxe.Tests.dll
