#!/usr/bin/env bash
# Builds both programs and the tests, then runs every test under a virtual display.
set -eu
cd "$(dirname "$0")/.."
dotnet build tests/JeopartyTests.vbproj -nologo -v quiet
packages=$(dotnet nuget locals global-packages --list | sed 's/^global-packages: //')
MONO_IOMAP=all xvfb-run -a -s "-screen 0 1280x1024x24" \
    mono "$packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe" \
    tests/bin/Debug/net48/JeopartyTests.dll -noshadow -parallel none
