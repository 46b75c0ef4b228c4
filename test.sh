#!/usr/bin/env bash
# Builds every part (lanvaVex.slnx) and runs the tests under Mono, inside Xvfb.
set -eo pipefail
cd "$(dirname "$0")"
dotnet build lanvaVex.slnx -nologo -v q
export MONO_IOMAP=all
packages="${NUGET_PACKAGES:-$HOME/.nuget/packages}"
out=$(mktemp)
set +e
xvfb-run -a -s "-screen 0 1024x768x24" mono "$packages/xunit.runner.console/2.9.3/tools/net472/xunit.console.exe" \
    tests/lanvaVex.Tests/bin/Debug/net48/lanvaVex.Tests.dll -parallel none 2>&1 | tee "$out"
rc=${PIPESTATUS[0]}
set -e
# The plain closing line: N passed, N failed.
grep -o "Total: [0-9]*, Errors: [0-9]*, Failed: [0-9]*, Skipped: [0-9]*" "$out" |
    awk -F'[:,] *' '{print "tests: " ($2-$4-$6-$8) " passed, " ($4+$6) " failed, " $8 " skipped"}'
rm -f "$out"
exit $rc
