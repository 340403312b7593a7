#!/bin/sh
# Runs the tests (built by build.sh into bin/) with xunit's console runner under mono; WinForms need a display,
# so the run goes through xvfb-run when none is set; a run that hangs is ended after 40 minutes. Prints a closing
# "N passed, N failed" line.
cd "$(dirname "$0")"
BIN="${BUILD_ROOT:-$PWD}/bin"
RUNNER=$(ls "${NUGET_PACKAGES:-$HOME/.nuget/packages}"/xunit.runner.console/2.9.3/tools/net472/xunit.console.exe)
export MONO_IOMAP=all LANG=C.UTF-8 PATH="$BIN:$PATH"
# A home of its own: Mono keeps the registry and the file dialogs' last folder there.
export HOME=$(mktemp -d)
mkdir -p "$HOME/Desktop"
LOG=$(mktemp)
if [ -z "$DISPLAY" ]; then X="xvfb-run -a"; else X=""; fi
$X timeout 2400 mono "$RUNNER" "$BIN/APEX.Tests.dll" -noshadow -parallel none "$@" 2>&1 | tee "$LOG"
rc=$?
line=$(grep -E "Total: [0-9]+, Errors: [0-9]+, Failed: [0-9]+, Skipped: [0-9]+" "$LOG" | tail -1)
total=$(echo "$line" | sed -E 's/.*Total: ([0-9]+).*/\1/'); errors=$(echo "$line" | sed -E 's/.*Errors: ([0-9]+).*/\1/')
failed=$(echo "$line" | sed -E 's/.*Failed: ([0-9]+).*/\1/'); skipped=$(echo "$line" | sed -E 's/.*Skipped: ([0-9]+).*/\1/')
rm -f "$LOG"
if [ -z "$line" ]; then echo "tests: the runner reported no result"; exit 1; fi
echo "tests: $((total - failed - skipped)) passed, $((failed + errors)) failed, $skipped skipped"
[ "$total" -gt 0 ] && [ "$failed" -eq 0 ] && [ "$errors" -eq 0 ] || exit 1
exit 0
