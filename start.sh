#!/bin/sh
# Starts the program: builds it, creates the database from src/schema.sql when it is missing,
# writes the setting file that FormUtama reads (C:\CONTOH_USAHA.TXT, in this folder under Mono)
# and runs it under Mono. DATA names the database folder (default: ./data).
set -e
cd "$(dirname "$0")"
DATA="${DATA:-$PWD/data}"
dotnet build src/Advertising.vbproj -nologo -v q
mkdir -p "$DATA"
[ -f "$DATA/adv.accdb" ] || sqlite3 "$DATA/adv.accdb" < src/schema.sql
printf '%s' "$DATA" > 'C:\CONTOH_USAHA.TXT'
LANG=id_ID.UTF-8 exec mono src/bin/Debug/Advertising.exe
