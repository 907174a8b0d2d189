#!/bin/bash
# Makes the stand-in for blk.fdb (see env.sh) beside the program whose folder is $1: a PostgreSQL
# database named as ConnectionHelper.OpenConnection names it, "<folder>\blk.fdb", with the tables
# and first rows of src/blk.sql. A database that is there already is left as it is.
set -e
. "$(dirname "$0")/env.sh"
nombre="$1\\blk.fdb"
if ! psql -d "$nombre" -c "" >/dev/null 2>&1; then
    createdb "$nombre"
    psql -q -v ON_ERROR_STOP=1 -d "$nombre" -f "$stubs/../src/blk.sql"
fi
