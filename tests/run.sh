#!/usr/bin/env bash
# Builds the program and its tests, then runs the tests under mono in a virtual X display, one at a
# time (the forms share one X connection). Ends with the line "N passed, N failed".
set -u
cd "$(dirname "$0")/.."
dotnet build tests/GoldCsList.Tests.vbproj -nologo -v q || exit 1
runner="${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe"
log=$(mktemp)
MONO_IOMAP=all xvfb-run -a -s "-screen 0 1280x1024x24" \
  mono "$runner" tests/bin/Debug/net48/GoldCsList.Tests.dll -noshadow -parallel none 2>&1 | tee "$log"
status=${PIPESTATUS[0]}
python3 - "$log" <<'PY'
import re, sys
m = re.search(r"Total: (\d+), Errors: (\d+), Failed: (\d+), Skipped: (\d+)", open(sys.argv[1], encoding="utf-8", errors="replace").read())
if m:
    total, errors, failed, skipped = map(int, m.groups())
    print("%d passed, %d failed" % (total - errors - failed - skipped, failed + errors))
PY
rm -f "$log"
exit "$status"
