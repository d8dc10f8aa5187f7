#!/usr/bin/env bash
# Builds every program and test project, then runs all tests under Xvfb with xunit's console runner.
set -e
cd "$(dirname "$0")"
dotnet build Programs.slnx -nologo -v quiet
runner=${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe
MONO_IOMAP=all xvfb-run -a mono "$runner" tests/VbTests/bin/Debug/net48/VbTests.dll tests/CsTests/bin/Debug/net48/CsTests.dll -parallel none
