#!/usr/bin/env bash
# Builds the program, the CT1000 stand-in and the tests, and runs the tests under Mono on a
# virtual display.
set -eo pipefail
cd "$(dirname "$0")/.."
dotnet build tests/calmeBex.Tests.vbproj -nologo -v q
export MONO_IOMAP=all
runner="${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe"
xvfb-run -a mono "$runner" tests/bin/Debug/net48/calmeBex.Tests.exe -parallel none -noshadow | tee tests/bin/last-run.txt
sed -n 's/.*Total: \([0-9]*\), Errors: \([0-9]*\), Failed: \([0-9]*\), Skipped: \([0-9]*\).*/\1 \2 \3 \4/p' tests/bin/last-run.txt |
  awk '{ print "tests: " ($1 - $2 - $3 - $4) " passed, " ($2 + $3) " failed, " $4 " skipped" }'
