#!/usr/bin/env bash
# Starts MariaDB (loading the schema when the dranovan database is missing), builds and starts
# the program.
set -euo pipefail
cd "$(dirname "$0")/.."
source scripts/setup.sh
mysql -uroot -e "USE dranovan" 2>/dev/null || mysql -uroot < db/dranovan.sql
dotnet build src -v q -nologo
exec mono src/bin/Debug/net48/DRANOVAN.exe
