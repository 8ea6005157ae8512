#!/bin/bash
# Builds the six programs and the tests, then runs the tests under Xvfb, one at a time.
set -e
cd "$(dirname "$0")/.."
dotnet build All.slnx
cd tests/bin/Debug/net48
xvfb-run -a mono "${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3/tools/net472/xunit.console.exe" Tests.dll -parallel none
