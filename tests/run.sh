#!/usr/bin/env bash
# The test command: builds the program and its tests, then runs the tests under Xvfb with the
# stand-ins from stubs/.
set -euo pipefail
cd "$(dirname "$0")/.."
dotnet build tests/GageCheck.Tests.vbproj -nologo -v q
export GAGE_READINGS=$(mktemp) GAGE_MAIL=$(mktemp -d)
. stubs/stand-ins.sh
xvfb-run -a mono --debug "${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe" \
    tests/bin/Debug/net48/GageCheck.Tests.dll -parallel none -noappdomain "$@"
