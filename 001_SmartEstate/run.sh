#!/usr/bin/env bash
# Starts SmartEstate with its SQL Server stand-in: the stand-in listens on 127.0.0.1:1433 (the port
# in app.config) and keeps its data in SmartEstate.db beside the program, made from SmartEstate.sql
# on the first start.
set -e
cd "$(dirname "$0")/.."
bin=001_SmartEstate/src/bin/Debug/net48
[ -e "$bin/SmartEstate.exe" ] || dotnet build SmartEstate.sln -nologo -v q
mono stubs/SqlServer/bin/Debug/net48/SqlServer.exe 1433 "$bin/SmartEstate.db" 001_SmartEstate/src/SmartEstate.sql &
server=$!
trap 'kill $server' EXIT
for _ in $(seq 100); do (: > /dev/tcp/127.0.0.1/1433) 2> /dev/null && break; sleep 0.1; done
MONO_IOMAP=all mono "$bin/SmartEstate.exe"
