#!/bin/bash
# Starts the stand-ins, builds the kiosk and its tests, and runs the tests with Mono under Xvfb.
# Prints "N passed, N failed" and exits non-zero when a test fails.
set -e
cd "$(dirname "$0")/.."
bash stubs/start.sh
dotnet build -nologo -v q tests/RenroLor.Tests
export FONTCONFIG_FILE="$PWD/src/fonts.conf"
log=tests/RenroLor.Tests/bin/console.log
set +e
xvfb-run -a -s "-screen 0 1920x1080x24" mono "${NUGET_PACKAGES:-$HOME/.nuget/packages}/nunit.consolerunner/3.16.3/tools/nunit3-console.exe" \
  tests/RenroLor.Tests/bin/Debug/net48/RenroLor.Tests.dll --noresult > $log 2>&1
rc=$?
cat $log
sed -n 's/.*Test Count: [0-9]*, Passed: \([0-9]*\), Failed: \([0-9]*\).*/\1 passed, \2 failed/p' $log
exit $rc
