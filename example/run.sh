#!/usr/bin/env bash
# Starts the example as a new user would: builds it and the stand-in server, makes its data file
# from the schema when it is missing, starts the stand-in server, runs the example with the
# argument given (none, register or auto) and stops the server when the example ends.
set -euo pipefail
cd "$(dirname "$0")/.."
dotnet build example -nologo -v q
bin=example/bin/Debug/net48
mkdir -p "$bin/data" "$bin/backups"
if [ ! -f "$bin/data/pms1.mdb" ]; then
  sqlite3 "$bin/data/pms1.mdb" < src/schema.sql
  sqlite3 "$bin/data/pms1.mdb" ".parameter set @name 'Acme Traders'" ".parameter set @short 'Acme'" \
    ".parameter set @phone \"'+91 98765-43210, 033 2222'\"" ".parameter set @user 'admin'" \
    "INSERT INTO company (name, shortName, phone1) VALUES (@name, @short, @phone); INSERT INTO Operator (UserName, ActiveLogin) VALUES (@user, -1);"
fi
cd "$bin"
export MONO_IOMAP=all
mono SoapServer.exe 8732 backups &
server=$!
trap 'kill $server' EXIT
if [ -n "${DISPLAY:-}" ]; then mono Example.exe "$@"; else xvfb-run -a mono Example.exe "$@"; fi
