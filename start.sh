#!/bin/bash
# Starts DISCo under Mono: builds it, creates the database from src/DISCodb.sql in the folder
# Main_Load uses when there is none, and sets up the printer stand-in.
set -e
cd "$(dirname "$0")"
dotnet build src/DISCo.vbproj -nologo -v q
DATA="${XDG_DATA_HOME:-$HOME/.local/share}/DISCo"
mkdir -p "$DATA"
if [ ! -f "$DATA/DISCodb.s3db" ] && [ ! -f "$DATA/dbdir.txt" ]; then
  sqlite3 "$DATA/DISCodb.s3db" < src/DISCodb.sql
fi
bash stubs/setup-printer.sh || echo "printer stand-in not set up: slips cannot print"
cd src/bin/Debug/net48
MONO_IOMAP=all LANG=en_US.UTF-8 exec mono DISCo.exe
