#!/bin/bash
# Builds both programs and the tests, then runs the tests with xunit's console runner under Mono
# and Xvfb, from the tests' own folder (so Application.StartupPath holds the program's Resource
# folder) and with a HOME of their own, so the settings store starts empty.
set -e
cd "$(dirname "$0")/.."
dotnet build tests/WiFiSiStr.Tests/WiFiSiStr.Tests.vbproj -nologo -v q -clp:ErrorsOnly
OUT=tests/WiFiSiStr.Tests/bin/Debug/net48
cp -r ~/.nuget/packages/xunit.runner.console/2.9.3/tools/net48/* $OUT/
cp "WiFiSiStr/src/bin/Debug/net48/libwinmm.so" "WiFiSiStr/src/bin/Debug/net48/WiFi SiStr" $OUT/
export HOME=$(mktemp -d) MONO_IOMAP=all
xvfb-run -a -s "-screen 0 1280x1024x24" mono $OUT/xunit.console.exe $OUT/WiFiSiStr.Tests.dll -parallel none -noshadow "$@"
