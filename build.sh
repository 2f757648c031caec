#!/usr/bin/env bash
# Builds the solution; "test" then runs the tests, "start" starts the program.
set -euo pipefail
cd "$(dirname "$0")"
export MONO_IOMAP=all
dotnet build LorriLix.sln -nologo -v q
case "${1:-}" in
  test)
    tests=tests/LorriLix.Tests/bin/Debug/net48
    xvfb-run -a mono "$tests/xunit.console.exe" "$tests/LorriLix.Tests.dll" -noshadow
    ;;
  start)
    export PATH="$PWD/stubs/bin:$PATH"
    cd src/bin/Debug/net48
    exec mono LorriLix.exe
    ;;
esac
