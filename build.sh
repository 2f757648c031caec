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
    # The stand-ins, then the program (README, "Start"). The SQL Server stand-in on port 1433 (where both
    # .\JALROBEX, through the browser's answer, and . connect) is the program of the service MSSQL$JALROBEX,
    # unless "start --no-local": then there is no local instance. Like a service, it runs on after the program.
    export PATH="$PWD/stubs/bin:$PATH"
    sqlserver="mono $PWD/stubs/SqlServer/bin/Debug/net48/SqlServer.exe --port 1433"
    [ "${2:-}" = --no-local ] || export MSSQL_JALROBEX="1433 $sqlserver"
    answers() { (exec 3<>/dev/tcp/127.0.0.1/1433) 2>/dev/null; }
    # On a first run with the local instance the wizard starts the service; else it must run already.
    if ! answers && { [ -z "${MSSQL_JALROBEX:-}" ] || [ -f src/bin/Debug/net48/settings.txt ]; }; then
      $sqlserver &
      for i in $(seq 50); do answers && break; sleep 0.2; done
    fi
    mono stubs/WebServices/bin/Debug/net48/WebServices.exe & web=$!
    /usr/bin/python3 -m aiosmtpd -n -l 127.0.0.1:2525 & smtp=$!
    trap 'kill $web $smtp 2>/dev/null' EXIT
    cd src/bin/Debug/net48
    # Restart (after a restore) starts a new copy of the program and ends this one, whatever its exit
    # status: the stand-ins stay until no copy runs.
    mono LorriLix.exe || true
    while grep -qs '[L]orriLix\.exe' /proc/[0-9]*/cmdline; do sleep 1; done
    ;;
esac
