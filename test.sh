#!/usr/bin/env bash
# Builds the program and its tests, starts the SQL Server stand-in on a fresh database, runs the
# tests under Mono and a virtual display, and stops the stand-in.
set -eu
cd "$(dirname "$0")"
dotnet build tests/GalbeNo.Tests -nologo -v q -clp:ErrorsOnly
dotnet build stubs/SqlServidor -nologo -v q -clp:ErrorsOnly
db=$(mktemp -d)/BDSEG.db
mono stubs/SqlServidor/bin/Debug/net48/SqlServidor.exe 14333 "$db" src/BDSEG.sql &
server=$!
trap 'kill $server' EXIT
for i in $(seq 50); do (exec 3<>/dev/tcp/127.0.0.1/14333) 2>/dev/null && break; sleep 0.2; done
kill -0 $server  # the stand-in must be the one listening
runner="${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe"
xvfb-run -a -s "-screen 0 1280x1024x24" mono "$runner" tests/GalbeNo.Tests/bin/Debug/net48/GalbeNo.Tests.dll
