#!/usr/bin/env bash
# Builds the whole project and runs every test assembly under Mono. The tests open windows: run it
# under a display (DISPLAY set), or as `xvfb-run -a bash test.sh`.
set -euo pipefail
cd "$(dirname "$0")"
dotnet build MlEditor1.slnx -c Release -nologo -v q
packages=$(dotnet nuget locals global-packages -l | sed 's/^global-packages: //')
status=0
# Each test assembly runs in a Mono process of its own, so that the two never share Windows Forms' state.
for tests in MlIDE/tests/MlIDE.Tests/bin/Release/net48/MlIDE.Tests.dll \
             MlEditor1/tests/MlEditor1.Tests/bin/Release/net48/MlEditor1.Tests.dll; do
  # A fresh, empty HOME: Mono's file dialog would stop on a remembered folder that is gone, and the user's own
  # settings and layout stay out of the tests.
  HOME=$(mktemp -d) mono "$packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe" "$tests" -parallel none || status=1
done
exit $status
