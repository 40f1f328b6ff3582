#!/usr/bin/env bash
# Builds and starts the program on the current display.
set -eu
cd "$(dirname "$0")"
dotnet build src -nologo -v q
exec mono src/bin/Debug/net48/GalbeNo.exe
