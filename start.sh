#!/usr/bin/env bash
# Starts EVRADEX: builds it if needed, starts the SQL Server stand-in on 127.0.0.1:14330 (data in
# .data/) when nothing listens there yet, then runs the program under Mono.
set -e
cd "$(dirname "$0")"
[ -f src/bin/Debug/net48/EVRADEX.exe ] || dotnet build src/EVRADEX.vbproj -nologo -v q
[ -f stubs/SqlServer/bin/Debug/net48/SqlServer.exe ] || dotnet build stubs/SqlServer/SqlServer.vbproj -nologo -v q
if ! (exec 3<>/dev/tcp/127.0.0.1/14330) 2>/dev/null; then
  mkdir -p .data
  nohup mono stubs/SqlServer/bin/Debug/net48/SqlServer.exe 14330 .data/db src/Database/EVRADEX.sql > .data/sqlserver.log 2>&1 &
  for i in $(seq 1 100); do grep -q "listening" .data/sqlserver.log && break; sleep 0.2; done
fi
# The screens show and read amounts in US dollars.
LANG=en_US.UTF-8 MONO_IOMAP=all exec mono src/bin/Debug/net48/EVRADEX.exe
