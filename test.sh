#!/usr/bin/env bash
# Builds every project of Parts.slnx, then runs the tests under Mono; xvfb-run gives the forms a display.
set -euo pipefail
cd "$(dirname "$0")"
dotnet build Parts.slnx -nologo
runner="${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe"
xvfb-run -a mono "$runner" tests/bin/Debug/net48/Tests.dll -parallel none
