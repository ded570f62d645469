#!/usr/bin/env bash
# Builds the program and its tests, then runs the tests under Xvfb with a window manager
# (player.belajar reads Form.ActiveForm, which Mono sets only under one).
set -euo pipefail
cd "$(dirname "$0")/.."
dotnet build tests/JavaJos.Tests
export FONTCONFIG_FILE="$PWD/fonts.conf"
cd tests/JavaJos.Tests/bin/Debug/net48
log=$(mktemp)
status=0
xvfb-run -a -s "-screen 0 1024x768x24" sh -c 'openbox & sleep 1; mono xunit.console.exe JavaJos.Tests.dll -parallel none' > "$log" 2>&1 || status=$?
# Mono reports X11 errors for windows that are already gone; they are left out here.
grep -v -e '^X11 Error' -e '^  Error: ' -e '^  Request: ' -e '^  Resource ID: ' -e '^  Serial: ' \
  -e '^  Hwnd: ' -e '^  Control: ' -e '^  at ' "$log" || true
awk '/Total:/ { gsub(",", ""); printf "%d passed, %d failed, %d skipped\n", $3 - $5 - $7 - $9, $5 + $7, $9 }' "$log"
rm -f "$log"
exit "$status"
