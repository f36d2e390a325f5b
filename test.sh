#!/usr/bin/env bash
# Builds the program and its tests, then runs every test under Mono in a virtual X display.
set -euo pipefail
cd "$(dirname "$0")"
bash .ci/install-deps
dotnet build tests/FolderOrganizer.Tests.vbproj -c Release -nologo -v quiet
runner="$(dotnet nuget locals global-packages -l | sed 's/^global-packages: //')xunit.runner.console/2.9.3/tools/net48/xunit.console.exe"
# The settings are written under HOME, so the tests get an empty one of their own. MONO_IOMAP is
# left unset: with it, ImportForm's scan of the empty StartMenu path would walk all of "/".
export HOME="$(mktemp -d)"
trap 'rm -rf "$HOME"' EXIT
cd tests/bin/Release/net48
xvfb-run -a -s "-screen 0 1600x1200x24" mono "$runner" FolderOrganizer.Tests.dll -parallel none -noshadow
