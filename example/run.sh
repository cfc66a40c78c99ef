#!/usr/bin/env bash
# Builds the example, starts its MariaDB on 127.0.0.1:3311 (data kept in example/db, so a
# second run sees the members of the first), runs it with the given arguments, stops MariaDB.
set -uo pipefail
cd "$(dirname "$0")/.."
dotnet build example -c Release -nologo -v q >/dev/null || exit 1
scripts/mariadb.sh start example/db 3311 || exit 1
mono example/bin/Release/net48/Example.exe "$@"
rc=$?
scripts/mariadb.sh stop example/db
exit $rc
