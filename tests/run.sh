#!/usr/bin/env bash
# README's test command: installs what is missing (install.sh: Mono, Xvfb), starts and sets up the database
# (db/setup.sh), builds the program with its tests, and runs them under Xvfb.
set -eo pipefail
cd "$(dirname "$0")/.."
bash install.sh
bash db/setup.sh
dotnet build tests/VRS.Tests.vbproj -nologo -v q
packages=$(dotnet nuget locals global-packages -l | sed 's/^global-packages: //')
status=0
xvfb-run -a mono "$packages/nunit.consolerunner/3.22.0/tools/nunit3-console.exe" tests/bin/Debug/net48/VRS.Tests.dll \
  --inprocess --result=/tmp/vrs-tests.xml | tee /tmp/vrs-tests.log || status=$?
sed -n 's/.*Test Count: [0-9]*, Passed: \([0-9]*\), Failed: \([0-9]*\).*/\1 passed, \2 failed/p' /tmp/vrs-tests.log
exit $status
