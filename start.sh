#!/usr/bin/env bash
# Starts MariaDB with the database tas if needed, builds TAS and runs it on the current display.
set -e
cd "$(dirname "$0")"
./db.sh tas
dotnet build -c Release src/TAS.vbproj > /tmp/tas-build.log 2>&1 || { cat /tmp/tas-build.log; exit 1; }
exec mono src/bin/Release/net48/TAS.exe
