#!/usr/bin/env bash
# Starts the program: builds it if needed, starts the SQL Server stand-in on the configured port with the
# database in data/ (made from src/Database/drabeDex.sql on first start), runs the program under Mono,
# and stops the stand-in when the program exits.
set -euo pipefail
cd "$(dirname "$0")"
[ -f src/bin/Debug/net48/RentalInventory.exe ] && [ -f stubs/SqlServer/bin/Debug/net48/SqlServer.exe ] \
    || dotnet build RentalInventory.sln -nologo -v q
port=$(grep -o '127.0.0.1,[0-9]*' src/app.config | head -n 1 | cut -d, -f2)
mkdir -p data
mono stubs/SqlServer/bin/Debug/net48/SqlServer.exe "$port" data/drabeDex.db src/Database/drabeDex.sql > data/sqlserver.log 2>&1 &
server=$!
trap 'kill $server 2>/dev/null' EXIT
until grep -qs listening data/sqlserver.log; do kill -0 $server || { cat data/sqlserver.log; exit 1; }; sleep 0.2; done
cd src/bin/Debug/net48
MONO_IOMAP=all mono RentalInventory.exe
