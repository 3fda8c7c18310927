#!/usr/bin/env bash
# Starts the program: a local MariaDB with the schema when none runs, then the program under Mono.
set -e
cd "$(dirname "$0")"
if ! mariadb-admin ping --silent 2>/dev/null; then
  (service mariadb start || mysqld_safe >/dev/null 2>&1 &) >/dev/null 2>&1
  for i in $(seq 1 30); do mariadb-admin ping --silent 2>/dev/null && break; sleep 1; done
fi
mariadb < db/kaartavond.sql
dotnet build src/spellekesavond.vbproj -v q -nologo
FONTCONFIG_FILE="$PWD/fonts.conf" MONO_IOMAP=all exec mono src/bin/Debug/net48/spellekesavond.exe
