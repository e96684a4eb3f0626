#!/usr/bin/env bash
# Starts PostgreSQL and the SQL Server stand-in if they are not running, builds the program and starts it.
set -euo pipefail
cd "$(dirname "$0")"
bash db/setup.sh
bash stubs/SqlServer/start.sh
dotnet build src -nologo -v q
MONO_IOMAP=all exec mono src/bin/Debug/net48/LanveDex.exe
