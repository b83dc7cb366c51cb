#!/usr/bin/env bash
# Starts Pharma360: builds it, starts Xvfb where there is no display, then the program under Mono.
set -u
cd "$(dirname "$0")"
export MONO_IOMAP=all
dotnet build src/Pharma360.vbproj -nologo -v q -clp:NoSummary || exit 1
dotnet build stubs/SqlServer/SqlServer.vbproj -nologo -v q -clp:NoSummary || exit 1
# The SQL Server stand-in on 127.0.0.1,14330 (data in .data/sql), unless one is already listening.
if ! (exec 3<>/dev/tcp/127.0.0.1/14330) 2>/dev/null; then
  mkdir -p .data/sql
  dotnet stubs/SqlServer/bin/Debug/net10.0/SqlServerStandIn.dll 14330 .data/sql src/Database >>.data/sql/server.log 2>&1 &
  sqlpid=$!
  trap 'kill $sqlpid 2>/dev/null' EXIT
  for _ in $(seq 50); do (exec 3<>/dev/tcp/127.0.0.1/14330) 2>/dev/null && break; sleep 0.2; done
fi
if [ -z "${DISPLAY:-}" ]; then
  Xvfb :99 -screen 0 1280x1024x24 -nolisten tcp >/dev/null 2>&1 &
  export DISPLAY=:99
  sleep 1
fi
mono src/bin/Debug/net48/Pharma360.exe "$@"
