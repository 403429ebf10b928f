#!/bin/bash
# Starts the project's MariaDB, builds and starts the program on the user's display.
# Pass /classic to open the menu window instead of the ribbon window after sign-in.
set -e
ROOT="$(cd "$(dirname "$0")/.." && pwd)"
cd "$ROOT"
bash scripts/mariadb.sh
dotnet build PayrollManagementSystem/PayrollManagementSystem.vbproj -nologo -v q
cd PayrollManagementSystem/bin/Debug/net48
MONO_IOMAP=all exec mono PayrollManagementSystem.exe "$@"
