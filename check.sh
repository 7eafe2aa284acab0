#!/usr/bin/env bash
# Installs what is missing (Debian packages), builds the program, the C# library and their tests,
# starts the SQL Server stand-in and MariaDB on new databases and runs every test under Xvfb. Ends
# with "N passed, N failed".
set -uo pipefail
cd "$(dirname "$0")"
export DOTNET_CLI_TELEMETRY_OPTOUT=1 DOTNET_NOLOGO=1 MONO_IOMAP=all
summary() { echo "$1 passed, $2 failed" | tee .check-summary; }

need=0
for tool in mono resgen xvfb-run xauth; do command -v "$tool" >/dev/null || need=1; done
ldconfig -p | grep -q libgdiplus || need=1
if [ "$need" = 1 ]; then
  apt-get update -qq && DEBIAN_FRONTEND=noninteractive apt-get install -y -qq mono-devel xvfb xauth libgdiplus >/dev/null
fi

for project in stubs/SqlServer/SqlServer.csproj tests/App.Tests/App.Tests.vbproj tests/UI.Tests/UI.Tests.csproj src/UI/Example/Example.csproj; do
  dotnet build "$project" -nologo -v q || { summary 0 1; exit 1; }
done

data=$(mktemp -d)
dotnet stubs/SqlServer/bin/Debug/net10.0/SqlServer.dll --db "$data/transport.db" --schema src/Transport/Transport.sql &
server=$!
trap 'kill $server 2>/dev/null; [ -f "$data/mariadb/pid" ] && kill "$(cat "$data/mariadb/pid")"; rm -rf "$data"' EXIT
for _ in $(seq 100); do (exec 3<>/dev/tcp/127.0.0.1/1433) 2>/dev/null && break; sleep 0.2; done
bash start-mariadb.sh "$data/mariadb" || { summary 0 1; exit 1; }

# One run per test assembly: Windows Forms under Mono wants one test thread at a time.
packages=$(dotnet nuget locals global-packages -l | sed 's/^[^:]*: *//')
passed=0 failed=0
for tests in tests/App.Tests/bin/Debug/net48/App.Tests.dll tests/UI.Tests/bin/Debug/net48/UI.Tests.dll; do
  result=tests/TestResult-$(basename "$tests" .dll).xml
  xvfb-run -a -s "-screen 0 1280x900x24" mono "$packages/nunit.consolerunner/3.16.3/tools/nunit3-console.exe" \
    "$tests" --inprocess --noheader --result="$result"
  run=$(grep -o '<test-run [^>]*' "$result" 2>/dev/null)
  p=$(echo "$run" | grep -o ' passed="[0-9]*"' | grep -o '[0-9]*')
  f=$(echo "$run" | grep -o ' failed="[0-9]*"' | grep -o '[0-9]*')
  passed=$((passed + ${p:-0})) failed=$((failed + ${f:-1}))
done
summary "$passed" "$failed"
[ "$failed" = 0 ] && [ "$passed" -gt 0 ]
