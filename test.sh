#!/bin/sh
# Builds the program and its tests, and runs the tests under Xvfb with the Indonesian culture.
set -e
cd "$(dirname "$0")"
dotnet build tests/Advertising.Tests/Advertising.Tests.vbproj -nologo -v q
cd tests/Advertising.Tests/bin/Debug
LANG=id_ID.UTF-8 xvfb-run -a mono "${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe" Advertising.Tests.dll -parallel none "$@"
