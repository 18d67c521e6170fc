#!/usr/bin/env bash
# Builds every part and runs the tests under Mono; xvfb gives the dialogs a display.
set -euo pipefail
cd "$(dirname "$0")"
export MONO_IOMAP=all
dotnet build zalmeno.slnx -nologo -v q -clp:ErrorsOnly
runner=~/.nuget/packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe
mkdir -p out
status=0
xvfb-run -a mono "$runner" tests/bin/Debug/net48/Tests.dll -parallel none -noappdomain -xml out/tests.xml || status=$?
passed=$(grep -o 'passed="[0-9]*"' out/tests.xml | head -1 | tr -dc 0-9)
failed=$(grep -o 'failed="[0-9]*"' out/tests.xml | head -1 | tr -dc 0-9)
echo "tests: ${passed:-0} passed, ${failed:-0} failed"
exit $status
