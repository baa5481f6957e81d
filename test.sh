#!/usr/bin/env bash
# Builds TAS and its tests, and runs the tests under Xvfb against the test database tas_test.
set -e
cd "$(dirname "$0")"
./db.sh tas_test
dotnet build -c Release tests/TAS.Tests.vbproj > /tmp/tas-build.log 2>&1 || { cat /tmp/tas-build.log; exit 1; }
export XDG_DATA_HOME=$(mktemp -d)
set +e
xvfb-run -a mono ${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3/tools/net452/xunit.console.exe \
  tests/bin/Release/net48/TAS.Tests.dll | tee /tmp/tas-tests.log
rc=${PIPESTATUS[0]}
sed -n 's/.*Total: \([0-9]*\), Errors: \([0-9]*\), Failed: \([0-9]*\), Skipped: \([0-9]*\).*/echo "$((\1-\2-\3-\4)) passed, $((\2+\3)) failed"/p' /tmp/tas-tests.log | sh
exit $rc
