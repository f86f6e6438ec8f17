#!/bin/bash
# Stops the stand-in for the provincial web service started by start.sh.
# Usage: stubs/ALTS/stop.sh [site folder]   (the same folder given to start.sh)
SITE=${1:-${TMPDIR:-/tmp}/alts-site}
[ -f "$SITE/host.pid" ] && kill "$(cat "$SITE/host.pid")" && rm -f "$SITE/host.pid"
exit 0
