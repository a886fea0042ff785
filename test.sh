#!/usr/bin/env bash
# Builds every program and the tests, then runs the tests under Mono and Xvfb.
set -euo pipefail
cd "$(dirname "$0")"
for project in 001_WindowsApplication1/src/WindowsApplication1.vbproj 002_WindowsApplication1/src/WindowsApplication1.vbproj tests/Tests.vbproj; do
    dotnet build "$project" -nologo -v quiet
done
export LANG=de_DE.UTF-8 MONO_IOMAP=all
xvfb-run -a mono "$HOME/.nuget/packages/xunit.runner.console/2.9.3/tools/net472/xunit.console.exe" tests/bin/Debug/net48/Tests.dll
