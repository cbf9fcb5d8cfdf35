#!/usr/bin/env bash
# Builds Minerva and its tests, then runs them with mono on a virtual display. The display gets a
# window manager, since minimizing a window is a request to one.
set -eu
cd "$(dirname "$0")"
dotnet build -c Release Minerva.Tests.vbproj
runner="${NUGET_PACKAGES:-$HOME/.nuget/packages}/nunit.consolerunner/3.16.3/tools/nunit3-console.exe"
xvfb-run -a -s "-screen 0 1400x800x24" sh -c "openbox 2>/dev/null & sleep 1; mono '$runner' bin/Release/net48/Minerva.Tests.dll --noresult"
