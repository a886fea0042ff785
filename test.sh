#!/usr/bin/env bash
# Builds every program and the tests, then runs the tests under Mono and Xvfb with the stand-ins
# of stubs/ in place: the update server on 127.0.0.1:8731 and the browser and file manager on PATH.
set -euo pipefail
cd "$(dirname "$0")"
for project in 001_WindowsApplication1/src/WindowsApplication1.vbproj 002_WindowsApplication1/src/WindowsApplication1.vbproj 003_Spokomat/src/Spokomat.vbproj tests/Tests.vbproj; do
    dotnet build "$project" -nologo -v quiet
done
python3 -m http.server 8731 --bind 127.0.0.1 --directory stubs/update >/dev/null 2>&1 &
server=$!
trap 'kill $server' EXIT
export LANG=de_DE.UTF-8 MONO_IOMAP=all PATH="$PWD/stubs/path:$PATH" STUB_OPENED="$PWD/tests/bin/opened.log" STUB_MCI="$PWD/tests/bin/mci.log"
# A random display number keeps clear of other X servers that may share this machine.
xvfb-run -a -n $((100 + RANDOM % 800)) mono "$HOME/.nuget/packages/xunit.runner.console/2.9.3/tools/net472/xunit.console.exe" tests/bin/Debug/net48/Tests.dll -noshadow
