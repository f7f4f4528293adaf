#!/usr/bin/env bash
# Builds the program and its tests, then runs the tests under Mono and Xvfb against the PartDB
# that setup.sh started.
set -euo pipefail
cd "$(dirname "$0")/.."
dotnet build tests/FenreVik.Tests.vbproj -c Release -nologo -v q
export FONTCONFIG_FILE=$PWD/fonts.conf
runner=${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe
xvfb-run -a -s "-screen 0 1920x1080x24" mono "$runner" tests/bin/Release/net48/FenreVik.Tests.dll -parallel none
