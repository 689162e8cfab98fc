#!/usr/bin/env bash
# Builds the program, the stand-in programs and the tests, then runs the tests under Mono and Xvfb.
set -euo pipefail
cd "$(dirname "$0")"
dotnet build tests/BRARENIX.Tests.vbproj -c Release -nologo -v q
runner=$(ls ~/.nuget/packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe)
cd tests/bin/Release/net48
MONO_IOMAP=all xvfb-run -a mono "$runner" BRARENIX.Tests.dll -parallel none
