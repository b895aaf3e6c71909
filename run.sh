#!/usr/bin/env bash
# Builds every project (DREPMan.sln), then:
#   ./run.sh test                 runs all tests and prints "N passed, N failed"
#   ./run.sh drepman              starts the SQL Server stand-in and DREPMan
#   ./run.sh windowsapplication1  starts the SQL Server stand-in and WindowsApplication1
set -euo pipefail
cd "$(dirname "$0")"
dotnet build DREPMan.sln -nologo -v q -clp:ErrorsOnly

# Windows Forms needs a display; xvfb-run gives one where there is none.
display() { if [ -n "${DISPLAY:-}" ]; then "$@"; else xvfb-run -a "$@"; fi; }

# Runs a program with the stand-in on port 14330 (the port in the programs' App.config),
# its database kept in data/MAN_DREP.db (created with the schema when new).
with_stand_in() {
  mkdir -p data
  mono stubs/SqlServerStandIn/bin/Debug/net48/SqlServerStandIn.exe 14330 data/MAN_DREP.db 004_DREPMan/src/MAN_DREP.sql &
  local pid=$!
  trap "kill $pid 2>/dev/null" EXIT
  for _ in $(seq 50); do (exec 3<>/dev/tcp/127.0.0.1/14330) 2>/dev/null && break; sleep 0.2; done
  display mono "$@"
}

case "${1:-}" in
  test)
    packages=$(dotnet nuget locals global-packages --list | sed 's/^global-packages: //')
    out=$(mktemp)
    status=0
    display mono "$packages/nunit.consolerunner/3.16.3/tools/nunit3-console.exe" \
      tests/DREPMan.Tests/bin/Debug/net48/DREPMan.Tests.dll --noresult 2>&1 | tee "$out" || status=$?
    sed -n 's/^ *Test Count: [0-9]*, Passed: \([0-9]*\), Failed: \([0-9]*\).*/\1 passed, \2 failed/p' "$out"
    rm -f "$out"
    exit $status ;;
  drepman) with_stand_in 004_DREPMan/src/bin/Debug/net48/DREPMan.exe ;;
  windowsapplication1) with_stand_in 001_WindowsApplication1/src/bin/Debug/net48/WindowsApplication1.exe ;;
  "") ;;
  *) echo "usage: $0 [test|drepman|windowsapplication1]" >&2; exit 2 ;;
esac
