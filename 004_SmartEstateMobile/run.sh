#!/usr/bin/env bash
# Starts SmartEstateMobile (parts 003 and 004) as a desktop program. Its database, SmartEstate.sdf
# beside the program, is made from SmartEstateMobile.sql on the first start.
set -e
cd "$(dirname "$0")/.."
bin=004_SmartEstateMobile/src/bin/Debug/net48
[ -e "$bin/SmartEstateMobile.exe" ] || dotnet build SmartEstate.sln -nologo -v q
[ -e "$bin/SmartEstate.sdf" ] || sqlite3 "$bin/SmartEstate.sdf" < "$bin/SmartEstateMobile.sql"
FONTCONFIG_FILE="$PWD/stubs/WindowsMobile/fonts.conf" mono "$bin/SmartEstateMobile.exe"
