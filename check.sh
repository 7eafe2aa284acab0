#!/usr/bin/env bash
# Installs what is missing (Debian packages), builds the program and its tests, starts the SQL Server
# stand-in on a new database and runs every test under Xvfb. Ends with "N passed, N failed".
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

dotnet build stubs/SqlServer/SqlServer.csproj -nologo -v q && dotnet build tests/App.Tests/App.Tests.vbproj -nologo -v q \
  || { summary 0 1; exit 1; }

data=$(mktemp -d)
dotnet stubs/SqlServer/bin/Debug/net10.0/SqlServer.dll --db "$data/transport.db" --schema src/Transport/Transport.sql &
server=$!
trap 'kill $server 2>/dev/null; rm -rf "$data"' EXIT
for _ in $(seq 100); do (exec 3<>/dev/tcp/127.0.0.1/1433) 2>/dev/null && break; sleep 0.2; done

packages=$(dotnet nuget locals global-packages -l | sed 's/^[^:]*: *//')
xvfb-run -a -s "-screen 0 1280x900x24" mono "$packages/nunit.consolerunner/3.16.3/tools/nunit3-console.exe" \
  tests/App.Tests/bin/Debug/net48/App.Tests.dll --inprocess --noheader --result=tests/TestResult.xml
passed=$(grep -o '<test-run [^>]*' tests/TestResult.xml | grep -o ' passed="[0-9]*"' | grep -o '[0-9]*')
failed=$(grep -o '<test-run [^>]*' tests/TestResult.xml | grep -o ' failed="[0-9]*"' | grep -o '[0-9]*')
summary "${passed:-0}" "${failed:-1}"
[ "${failed:-1}" = 0 ] && [ "${passed:-0}" -gt 0 ]
