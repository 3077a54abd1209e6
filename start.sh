#!/bin/bash
# Starts VeldeBex once it is built (dotnet build 001_VeldeBex/src/VeldeBex.vbproj); builds nothing.
# When missing, it first makes the database Documents\VeldeBex.accdb ($HOME under Mono) from the schema
# the build puts beside the program (VeldeBex.sql), and the file VeldeBex_BD.accdb beside the program,
# which holds the connection string of that database (Mdl_Coneccion.Conectar reads it).
set -e
cd "$(dirname "$0")"
bin=001_VeldeBex/src/bin/Debug/net48
db="$HOME/VeldeBex.accdb"
if [ ! -f "$db" ]; then
    rm -f "$db.new"
    sqlite3 -bail "$db.new" < "$bin/VeldeBex.sql"
    mv "$db.new" "$db"
fi
[ -f "$bin/VeldeBex_BD.accdb" ] || printf 'Provider=Microsoft.Ace.OLEDB.12.0;Data Source=%s' "$db" > "$bin/VeldeBex_BD.accdb"
LANG=es_ES.UTF-8 MONO_IOMAP=all exec mono "$bin/VeldeBex.exe"
