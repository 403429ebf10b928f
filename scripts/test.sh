#!/bin/bash
# Builds everything and runs the xunit tests under Mono against the project's own MariaDB,
# on the display in $DISPLAY (an Xvfb display is started when there is none).
set -e
ROOT="$(cd "$(dirname "$0")/.." && pwd)"
cd "$ROOT"
bash scripts/mariadb.sh
if [ -z "$DISPLAY" ]; then
  export DISPLAY=:99
  Xvfb :99 -screen 0 1280x1024x24 >/dev/null 2>&1 &
  sleep 2
fi
dotnet build tests/PayrollManagementSystem.Tests.vbproj -nologo -v q
export MONO_IOMAP=all
RUNNER="$(ls -d ${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3/tools/net472/xunit.console.exe)"
LOG="$(mktemp)"
set +e
timeout 1200 mono "$RUNNER" tests/bin/Debug/net48/PayrollManagementSystem.Tests.dll -noshadow -noappdomain "$@" | tee "$LOG"
rc=${PIPESTATUS[0]}
set -e
total=$(grep -oP 'Total: \K[0-9]+' "$LOG" | tail -1)
errors=$(grep -oP 'Errors: \K[0-9]+' "$LOG" | tail -1)
failed=$(( $(grep -oP 'Failed: \K[0-9]+' "$LOG" | tail -1) + ${errors:-0} ))
skipped=$(grep -oP 'Skipped: \K[0-9]+' "$LOG" | tail -1)
echo "$(( ${total:-0} - ${failed:-0} - ${skipped:-0} )) passed, ${failed:-0} failed, ${skipped:-0} skipped"
exit $rc
