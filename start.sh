#!/usr/bin/env bash
# Starts the program: the SQL Server stand-in first if nothing answers on 127.0.0.1:1433 (its database
# is data/transport.db, made from the schema when new), then Transport under Mono, on $DISPLAY or,
# without one, under Xvfb.
set -uo pipefail
cd "$(dirname "$0")"
export DOTNET_CLI_TELEMETRY_OPTOUT=1 DOTNET_NOLOGO=1 MONO_IOMAP=all
dotnet build src/App.vbproj -nologo -v q >/dev/null && dotnet build stubs/SqlServer/SqlServer.csproj -nologo -v q >/dev/null || exit 1
if ! (exec 3<>/dev/tcp/127.0.0.1/1433) 2>/dev/null; then
  mkdir -p data
  dotnet stubs/SqlServer/bin/Debug/net10.0/SqlServer.dll --db data/transport.db --schema src/Transport/Transport.sql &
  for _ in $(seq 100); do (exec 3<>/dev/tcp/127.0.0.1/1433) 2>/dev/null && break; sleep 0.2; done
fi
if [ -n "${DISPLAY:-}" ]; then mono src/bin/Debug/net48/Transport.exe; else xvfb-run -a mono src/bin/Debug/net48/Transport.exe; fi
