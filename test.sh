#!/bin/bash
# Builds both programs and the test projects, then runs the tests under Mono on a virtual
# display, with a registry of their own (Mono keeps it under $HOME/.mono).
set -e
cd "$(dirname "$0")"
dotnet build Suite.slnx
packages=$(dotnet nuget locals global-packages --list | sed 's/^global-packages: //')
export HOME=$(mktemp -d) MONO_IOMAP=all
status=0
xvfb-run -a mono "$packages/nunit.consolerunner/3.22.0/tools/nunit3-console.exe" --inprocess --noresult \
    tests/AldaRel.Tests/bin/Debug/net48/AldaRel.Tests.dll tests/BrideNia.Tests/bin/Debug/net48/BrideNia.Tests.dll \
    > "$HOME/nunit.log" 2>&1 || status=$?
cat "$HOME/nunit.log"
grep 'Test Count' "$HOME/nunit.log" | sed -E 's/.*Passed: ([0-9]+), Failed: ([0-9]+).*/\1 passed, \2 failed/'
exit $status
