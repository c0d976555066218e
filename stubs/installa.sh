#!/bin/bash
# Installer stand-in: makes, in the working folder WORKDIR, the empty databases and the folder
# that the program expects under c:\brinebex.net\arc, from the SQL text in schema/.
# Without MONO_IOMAP a Windows path is one file name in the working folder, so the names below
# are literal (backslashes included). Each .MDB is one SQLite file. Re-running recreates them.
# Usage: stubs/installa.sh WORKDIR
set -e
if [ $# -ne 1 ]; then
    echo "uso: $0 CARTELLA_DI_LAVORO" >&2
    exit 2
fi
SCHEMA="$(cd "$(dirname "$0")/../schema" && pwd)"
mkdir -p "$1"
cd "$1"

crea() {
    rm -f "$2"
    sqlite3 "$2" < "$SCHEMA/$1"
}

crea AZIENDE.sql   'c:\brinebex.net\arc\AZIENDE.MDB'
crea GEADB.sql     'c:\brinebex.net\arc\arc\geadb.mdb'
crea EVSAZA.sql    'c:\brinebex.net\arc\arc\evsaza.mdb'
crea STFATTURE.sql 'c:\brinebex.net\arc\STFATTURE.MDB'
mkdir -p 'c:\brinebex.net\arc\backup'
