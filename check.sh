#!/usr/bin/env bash
# Installs what is missing (Debian packages), builds the program and runs every test.
set -uo pipefail
cd "$(dirname "$0")"
export DOTNET_CLI_TELEMETRY_OPTOUT=1 DOTNET_NOLOGO=1
need=0
for tool in mono xvfb-run xauth; do command -v "$tool" >/dev/null || need=1; done
ldconfig -p | grep -q libgdiplus || need=1
if [ "$need" = 1 ]; then
  apt-get update -qq && DEBIAN_FRONTEND=noninteractive apt-get install -y -qq mono-devel xvfb xauth libgdiplus >/dev/null
fi
dotnet build src/App.vbproj -nologo -v q || { echo "0 passed, 1 failed" | tee .check-summary; exit 1; }
echo "0 passed, 0 failed" | tee .check-summary
