#!/usr/bin/env bash
# README's start command: installs what is missing (install.sh: Mono, Xvfb), starts and sets up the database,
# builds the program and runs it, under Xvfb where there is no display.
set -e
cd "$(dirname "$0")"
bash install.sh
bash db/setup.sh
dotnet build src/VRS.vbproj -nologo -v q
if [ -n "$DISPLAY" ]; then exec mono src/bin/Debug/net48/VRS.exe; fi
exec xvfb-run -a mono src/bin/Debug/net48/VRS.exe
