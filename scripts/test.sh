#!/usr/bin/env bash
# Installs and starts what is needed, recreates the dranovan database (all its data is lost),
# builds the program and runs its tests.
set -euo pipefail
cd "$(dirname "$0")/.."
source scripts/setup.sh
mysql -uroot < db/dranovan.sql
dotnet test tests
