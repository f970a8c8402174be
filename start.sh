#!/usr/bin/env bash
# Builds GalleRen, starts the stand-ins it needs (README) and starts the program as a user does.
set -e
cd "$(dirname "$0")"
dotnet build src/GalleRen.vbproj -nologo -v q
. stubs/standins.sh "$PWD/src/bin/Debug/net48"
cd src/bin/Debug/net48
if [ -n "$DISPLAY" ]; then exec mono GalleRen.exe; fi
exec xvfb-run -a -s "-screen 0 1280x1024x24" bash -c 'openbox & exec mono GalleRen.exe'
