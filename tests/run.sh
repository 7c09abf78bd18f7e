#!/usr/bin/env bash
# Builds the program and its tests, then runs the tests under the desktop stand-ins (stubs/),
# with a time limit, and ends on the line "N passed, N failed".
set -e
cd "$(dirname "$0")"
dotnet build FactBE.Tests.vbproj -nologo -v q -clp:ErrorsOnly
packages=$(dotnet nuget locals global-packages -l | sed 's/^global-packages: //')
set +e
../stubs/desktop.sh timeout 900 mono "$packages/nunit.consolerunner/3.16.3/tools/nunit3-console.exe" \
    bin/Debug/net48/FactBE.Tests.dll --inprocess --noresult --labels=Before "$@" | tee /tmp/factbe-tests.log
status=${PIPESTATUS[0]}
grep -o "Passed: [0-9]*, Failed: [0-9]*" /tmp/factbe-tests.log | tail -1 | sed -E 's/Passed: ([0-9]+), Failed: ([0-9]+)/\1 passed, \2 failed/'
exit $status
