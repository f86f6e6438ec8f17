#!/usr/bin/env bash
# Builds the program and its tests, starts Xvfb (if no display) and the stand-ins, runs the tests
# under mono and prints one line "N passed, N failed".
set -u
cd "$(dirname "$0")/.."
top=$(pwd)
dotnet build tests/SAMSCheckToolTORBETIX.Tests/SAMSCheckToolTORBETIX.Tests.vbproj -v q -nologo 2>&1 | grep -E "error|Warn.*0|Build succeeded" | grep -v "warning" ; [ "${PIPESTATUS[0]}" = 0 ] || { echo "0 passed, 1 failed"; exit 1; }
if [ -z "${DISPLAY:-}" ]; then
  Xvfb :87 -screen 0 1280x1024x24 >/dev/null 2>&1 & xvfb=$!
  export DISPLAY=:87
  for i in $(seq 1 20); do xdpyinfo >/dev/null 2>&1 && break; sleep 0.5; done
fi
export ALTS_SITE=/tmp/alts-ci
dotnet build stubs/ALTS/Service -v q -nologo >/dev/null && dotnet build stubs/ALTS/Host -v q -nologo >/dev/null && rm -rf "$ALTS_SITE" && bash stubs/ALTS/start.sh "$ALTS_SITE"
runner=$(ls ~/.nuget/packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe)
cd tests/SAMSCheckToolTORBETIX.Tests/bin/Debug/net48
mono "$runner" SAMSCheckToolTORBETIX.Tests.dll -parallel none -noshadow -appdomains required 2>&1 | tee /tmp/xunit.log
cd "$top"
bash stubs/ALTS/stop.sh "$ALTS_SITE"
[ -n "${xvfb:-}" ] && kill "$xvfb"
line=$(grep -E "Total: [0-9]+" /tmp/xunit.log | tail -1)
total=$(echo "$line" | sed -E 's/.*Total: ([0-9]+).*/\1/'); failed=$(echo "$line" | sed -E 's/.*Failed: ([0-9]+).*/\1/')
errors=$(echo "$line" | sed -E 's/.*Errors: ([0-9]+).*/\1/'); skipped=$(echo "$line" | sed -E 's/.*Skipped: ([0-9]+).*/\1/')
[ -n "$line" ] || { total=0; failed=0; errors=1; skipped=0; }
echo "$((total - failed - skipped)) passed, $((failed + errors)) failed"
[ "$((failed + errors))" = 0 ] && [ "$total" -gt 0 ]
