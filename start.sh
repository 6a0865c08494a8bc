#!/usr/bin/env bash
# Starts BRALENO: builds it if needed, creates the database from src/braleno.sql when it is missing
# (where the installer put it: CommonApplicationData, /usr/share under Mono), then runs it under Mono.
set -euo pipefail
cd "$(dirname "$0")"
exe=src/bin/Debug/net48/BRALENO.exe
if [ ! -f "$exe" ] || [ -n "$(find src stubs -newer "$exe" \( -name '*.vb' -o -name '*.resx' -o -name '*.vbproj' \) -print -quit)" ]; then
  dotnet build src/BRALENO.vbproj
fi
db=/usr/share/braleno/braleno.srs
if [ ! -f "$db" ]; then
  mkdir -p "$(dirname "$db")"
  sqlite3 "$db" < src/braleno.sql
fi
# The code reads and writes dates and money in the US forms (M/d/yyyy, $).
export LANG=en_US.UTF-8
MONO_IOMAP=all exec mono "$exe" "$@"
