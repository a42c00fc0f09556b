#!/bin/bash
# Starts the program: builds if needed, starts the SQL Server stand-in on the port of My.Settings.CnnContact
# (127.0.0.1:14330), creating data/contact.db from src/Database on first start and registering the current
# user in Utenti, then runs GalriDor.exe under Mono.
set -e
cd "$(dirname "$0")"
ROOT=$(pwd)
[ -f src/bin/Debug/GalriDor.exe ] || dotnet build GalriDor.sln -nologo -v q
mkdir -p data
# Printing and print preview need a printer under Mono: a CUPS PDF printer (prints land in ~/PDF).
if command -v cupsd >/dev/null; then
  pgrep -x cupsd >/dev/null || cupsd
  lpstat -p PDF >/dev/null 2>&1 || { lpadmin -p PDF -E -v cups-pdf:/ -m lsb/usr/cups-pdf/CUPS-PDF_opt.ppd && lpadmin -d PDF; } 2>/dev/null || true
fi
mono stubs/SqlServer/bin/Debug/SqlServer.exe --port 14330 --db "$ROOT/data/contact.db" \
  --init "$ROOT/src/Database/schema.sql" --init "$ROOT/src/Database/seed.sql" --user "$(id -un)" > data/sqlserver.log 2>&1 &
SERVER=$!
trap 'kill $SERVER 2>/dev/null' EXIT
for i in $(seq 50); do (echo > /dev/tcp/127.0.0.1/14330) 2>/dev/null && break; sleep 0.2; done
cd src/bin/Debug
MONO_IOMAP=all mono GalriDor.exe
