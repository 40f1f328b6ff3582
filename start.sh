#!/usr/bin/env bash
# Builds the program, starts the SQL Server stand-in when it is not running (database in data/),
# and starts the program on the current display.
set -eu
cd "$(dirname "$0")"
dotnet build src -nologo -v q -clp:ErrorsOnly
if ! (exec 3<>/dev/tcp/127.0.0.1/14333) 2>/dev/null; then
  dotnet build stubs/SqlServidor -nologo -v q -clp:ErrorsOnly
  mkdir -p data
  mono stubs/SqlServidor/bin/Debug/net48/SqlServidor.exe 14333 data/BDSEG.db src/BDSEG.sql &
  for i in $(seq 50); do (exec 3<>/dev/tcp/127.0.0.1/14333) 2>/dev/null && break; sleep 0.2; done
fi
exec mono src/bin/Debug/net48/GalbeNo.exe
