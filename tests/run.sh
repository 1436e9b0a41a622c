#!/bin/bash
# Installs what is missing, builds the program, its stand-ins and the tests, and runs the tests under
# Mono in Xvfb. Prints "N passed, N failed" last and fails when a test fails.
set -euo pipefail
cd "$(dirname "$0")"
if ! command -v mono >/dev/null || ! command -v xvfb-run >/dev/null; then
    apt-get update
    DEBIAN_FRONTEND=noninteractive apt-get install -y mono-complete xvfb xauth
fi
dotnet build RadioApp.Tests.vbproj -v q -nologo
packages=$(dotnet nuget locals global-packages --list | sed 's/^global-packages: //')
set +e
xvfb-run -a -s "-screen 0 1280x1024x24" mono "$packages/nunit.consolerunner/3.16.3/tools/nunit3-console.exe" \
    bin/Debug/net48/RadioApp.Tests.dll --noresult | tee /tmp/radio-tests.out
status=${PIPESTATUS[0]}
set -e
sed -n 's/^ *Test Count: [0-9]*, Passed: \([0-9]*\), Failed: \([0-9]*\).*/\1 passed, \2 failed/p' /tmp/radio-tests.out | head -1
exit "$status"
