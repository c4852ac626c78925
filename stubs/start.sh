#!/usr/bin/env bash
# Starts the stand-ins the program needs on this machine: PostgreSQL with the SQL Server
# stand-in (stubs/SqlServer, tables created) and the dealer web service stand-in (stubs/DmsService).
set -e
cd "$(dirname "$0")"
bash SqlServer/start.sh
dotnet build DmsService/DmsService.vbproj -v q -nologo
if ! (exec 3<>/dev/tcp/127.0.0.1/8733) 2>/dev/null; then
  nohup mono DmsService/bin/Debug/net48/DmsService.exe > /tmp/DmsService.log 2>&1 &
  for i in $(seq 50); do (exec 3<>/dev/tcp/127.0.0.1/8733) 2>/dev/null && break; sleep 0.2; done
fi
