#!/bin/bash
# Builds everything and runs every test under Mono and Xvfb.
set -euo pipefail
cd "$(dirname "$0")"
dotnet build 001_FensaVex/tests/FensaVex.Tests.vbproj -nologo -v q
# Mono's file dialog opens the last folder it saw; a crowded one stalls it.
rm -f ~/.mono/mwf_config
RUNNER=$(ls ~/.nuget/packages/xunit.runner.console/2.9.3/tools/net452/xunit.console.exe)
MONO_IOMAP=all xvfb-run -a mono "$RUNNER" 001_FensaVex/tests/bin/Debug/net48/FensaVex.Tests.dll -noshadow -parallel none
dotnet build 002_BRADEDEXWinUSB/tests/BRADEDEXWinUSB.Tests.csproj -nologo -v q
dotnet build 002_BRADEDEXWinUSB/example/Example.csproj -nologo -v q
xvfb-run -a mono "$RUNNER" 002_BRADEDEXWinUSB/tests/bin/Debug/net48/BRADEDEXWinUSB.Tests.dll -noshadow -parallel none
