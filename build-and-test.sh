#!/usr/bin/env bash
# Builds the program, its stand-ins and the tests, then runs the tests under Mono with a virtual display.
set -euo pipefail
cd "$(dirname "$0")"
export MONO_IOMAP=all
# Mono keeps HKEY_CLASSES_ROOT/LocalMachine machine-wide; the tests get their own.
export MONO_REGISTRY_PATH="${MONO_REGISTRY_PATH:-$(mktemp -d)}"
dotnet build tests/BriviRio.Tests/BriviRio.Tests.vbproj -c Debug -nologo -v q
RUNNER="$(find "${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3" -name xunit.console.exe -path '*net48*' | head -1)"
LOG="$(mktemp)"
set +e
xvfb-run -a -s "-screen 0 1280x1024x24" mono "$RUNNER" tests/BriviRio.Tests/bin/Debug/net48/BriviRio.Tests.dll -noshadow -parallel none | tee "$LOG"
rc=${PIPESTATUS[0]}
set -e
# The runner's summary as the plain closing line: "N passed, N failed".
sed -n 's/.*Total: \([0-9]*\), Errors: \([0-9]*\), Failed: \([0-9]*\), Skipped: \([0-9]*\).*/\1 \2 \3 \4/p' "$LOG" |
    while read -r total errors failed skipped; do echo "$((total - errors - failed - skipped)) passed, $((failed + errors)) failed"; done
rm -f "$LOG"
exit "$rc"
