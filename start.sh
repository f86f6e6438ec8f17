#!/usr/bin/env bash
# Builds and starts the program with what it needs from stubs/: the sample school databases and the registry
# values that name them, the web-service stand-in, and Xvfb when there is no display. The program runs in
# src/bin/Debug/net48, where its own databases are; C:\ExportData\... files land there too.
set -u
cd "$(dirname "$0")"
top=$(pwd)
dotnet build src/SAMSCheckToolTORBETIX.vbproj -v q -nologo || exit 1
dotnet build stubs/ALTS/Service -v q -nologo >/dev/null && dotnet build stubs/ALTS/Host -v q -nologo >/dev/null || exit 1
out=$top/src/bin/Debug/net48
bash stubs/school/make.sh "$out"
bash stubs/ALTS/start.sh || exit 1
xvfb=()
[ -z "${DISPLAY:-}" ] && xvfb=(xvfb-run -a -s "-screen 0 1280x1024x24")
cd "$out" && "${xvfb[@]}" mono SAMSCheckToolTORBETIX.exe
cd "$top" && bash stubs/ALTS/stop.sh
exit 0
