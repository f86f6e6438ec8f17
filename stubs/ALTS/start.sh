#!/bin/bash
# Starts the stand-in for the provincial web service (ALTS Service1, Uploader.FileUploader and the
# ltsm_2020/Uploads folder) on http://127.0.0.1:8099/. Build first:
#   dotnet build stubs/ALTS/Service && dotnet build stubs/ALTS/Host
# Usage: stubs/ALTS/start.sh [site folder]   (default $TMPDIR/alts-site; the store is <site>/App_Data)
set -e
DIR=$(cd "$(dirname "$0")" && pwd)
SITE=${1:-${TMPDIR:-/tmp}/alts-site}
PORT=8099
mkdir -p "$SITE/bin" "$SITE/App_Data/Uploads"
cp "$DIR/build/ALTSService.dll" "$DIR/build/ALTSHost.exe" "$SITE/bin/"
cp "$DIR/Service/Service1.asmx" "$DIR/Service/FileUploader.asmx" "$DIR/Service/web.config" "$SITE/"
[ -f "$SITE/App_Data/alts.db" ] || sqlite3 "$SITE/App_Data/alts.db" < "$DIR/store.sql"
nohup mono "$SITE/bin/ALTSHost.exe" "http://127.0.0.1:$PORT/" "$SITE" > "$SITE/host.log" 2>&1 &
echo $! > "$SITE/host.pid"
for i in $(seq 1 60); do
  if { exec 3<>/dev/tcp/127.0.0.1/$PORT; } 2>/dev/null; then
    printf 'GET /Service1.asmx HTTP/1.0\r\nHost: 127.0.0.1\r\n\r\n' >&3
    read -t 60 LINE <&3 || true
    exec 3>&-
    echo "ALTS stand-in on http://127.0.0.1:$PORT/ (pid $(cat "$SITE/host.pid"), site $SITE): $LINE"
    exit 0
  fi
  sleep 0.5
done
echo "ALTS stand-in did not start, see $SITE/host.log" >&2
exit 1
