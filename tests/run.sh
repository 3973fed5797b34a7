#!/bin/bash
# Builds the program and its tests and runs the tests with Mono, under an X display (xvfb-run),
# with the printer stand-in started (`dotnet test` hangs on net48 here).
set -eo pipefail
cd "$(dirname "$0")/.."
sh stubs/printer.sh
dotnet build tests/PasswordKeeperPlus.Tests
log=$(mktemp)
status=0
MONO_IOMAP=all mono "${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3/tools/net472/xunit.console.exe" \
    tests/PasswordKeeperPlus.Tests/bin/Debug/net48/PasswordKeeperPlus.Tests.dll -parallel none -noshadow | tee "$log" || status=$?
sed -n 's/.*Total: \([0-9]*\), Errors: \([0-9]*\), Failed: \([0-9]*\), Skipped: \([0-9]*\).*/\1 \2 \3 \4/p' "$log" |
    while read -r total errors failed skipped; do echo "$((total - errors - failed - skipped)) passed, $((errors + failed)) failed, $skipped skipped"; done
exit $status
