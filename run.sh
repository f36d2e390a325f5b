#!/usr/bin/env bash
# Builds Folder Organizer when needed and starts it under Mono on the desktop's DISPLAY
# (where there is none: xvfb-run -a ./run.sh).
set -euo pipefail
cd "$(dirname "$0")"
bash .ci/install-deps
dotnet build src/FolderOrganizer.vbproj -c Release -nologo -v quiet
# The build output folder is the working folder: DataFile.txt, BackupData.txt and
# OverwriteData.txt are read and written there. "C:" stands in for the Windows drive that
# ImportForm lists, and MONO_IOMAP=all lets the paths it joins with "\" resolve.
cd src/bin/Release/net48
mkdir -p C:
MONO_IOMAP=all exec mono FolderOrganizer.exe "$@"
