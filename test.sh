#!/bin/bash
# Builds everything and runs every test under Mono and Xvfb.
set -euo pipefail
cd "$(dirname "$0")"
dotnet build 001_FensaVex/tests/FensaVex.Tests.vbproj -nologo -v q
dotnet build 002_BRADEDEXWinUSB/tests/BRADEDEXWinUSB.Tests.csproj -nologo -v q
dotnet build 002_BRADEDEXWinUSB/example/Example.csproj -nologo -v q
RUNNER=$(ls ~/.nuget/packages/xunit.runner.console/2.9.3/tools/net452/xunit.console.exe)
# The tests get a home and a temporary folder of their own: Mono's file dialog opens the last
# folder it saw (kept under the home), and a crowded one stalls it.
HOME=$(mktemp -d)
export HOME TMPDIR=$HOME
MONO_IOMAP=all xvfb-run -a mono "$RUNNER" 001_FensaVex/tests/bin/Debug/net48/FensaVex.Tests.dll -noshadow -parallel none
xvfb-run -a mono "$RUNNER" 002_BRADEDEXWinUSB/tests/bin/Debug/net48/BRADEDEXWinUSB.Tests.dll -noshadow -parallel none
