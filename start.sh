#!/usr/bin/env bash
# The start command: builds the program and runs it in run/, a working folder of its own, with
# the stand-ins from stubs/; under the display there is, or under Xvfb where there is none.
set -euo pipefail
cd "$(dirname "$0")"
dotnet build src/GageCheck.vbproj -nologo -v q
. stubs/stand-ins.sh
mkdir -p run && cd run
if [ -n "${DISPLAY:-}" ]; then mono ../src/bin/Debug/net48/GageCheck.exe; else xvfb-run -a mono ../src/bin/Debug/net48/GageCheck.exe; fi
