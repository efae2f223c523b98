#!/bin/bash
# Starts BimeVB as its users run it: the SQL Server stand-in on loopback port 1433 (the port that
# the connection setting in src/app.config names), keeping the database in Database1.db beside
# this script, then BimeVB.exe under Mono. The stand-in stops when the program closes.
set -e
cd "$(dirname "$0")"
dotnet build src/BimeVB.vbproj -nologo -v q
dotnet build stubs/SqlServer/SqlServer.vbproj -nologo -v q
dotnet stubs/SqlServer/bin/Debug/net10.0/SqlServer.dll 1433 Database1.db src/Database1.sql &
server=$!
trap 'kill $server' EXIT
until (exec 3<>/dev/tcp/127.0.0.1/1433) 2>/dev/null; do sleep 0.2; done
mono src/bin/Debug/net48/BimeVB.exe
