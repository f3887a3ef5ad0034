#!/usr/bin/env bash
# Builds and starts the site with a fresh database, runs the tests against it, then stops the site.
cd "$(dirname "$0")"
rm -f src/App_Data/Laundry.db
./start.sh || exit 1
dotnet build tests/Tests.vbproj -nologo -v:q &&
    mono "${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe" tests/bin/Tests.dll
result=$?
./start.sh stop
exit $result
