#!/bin/bash
# Starts VeldeBex, building it first when it has not been built (dotnet build VeldeBex/src/VeldeBex.vbproj).
# When missing, it first makes the database Documents\VeldeBex.accdb ($HOME under Mono) from the schema
# the build puts beside the program (VeldeBex.sql).
set -e
cd "$(dirname "$0")"
bin=VeldeBex/src/bin/Debug/net48
db="$HOME/VeldeBex.accdb"
[ -f "$bin/VeldeBex.exe" ] || dotnet build VeldeBex/src/VeldeBex.vbproj -nologo -v q
if [ ! -f "$db" ]; then
    rm -f "$db.new"
    sqlite3 -bail "$db.new" < "$bin/VeldeBex.sql"
    mv "$db.new" "$db"
fi
LANG=es_ES.UTF-8 MONO_IOMAP=all exec mono "$bin/VeldeBex.exe"
