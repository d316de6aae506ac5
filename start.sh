#!/usr/bin/env bash
# Starts the Procedure Converter on this machine: builds it, starts the SQL Server stand-in (stubs/SqlServerStandIn)
# with ProcPath set to PROCEDURE_FOLDER, writes the four settings files into WORKING_FOLDER and runs the program there
# under Mono. The stand-in stops when the program ends; its database stays in WORKING_FOLDER/database.xml.
# Usage: ./start.sh PROCEDURE_FOLDER [WORKING_FOLDER]   (SQL_PORT sets the stand-in's port, 14330 by default)
set -eu
root=$(cd "$(dirname "$0")" && pwd)
procs=$(cd "${1:?usage: ./start.sh PROCEDURE_FOLDER [WORKING_FOLDER]}" && pwd)
mkdir -p "${2:-$root/run}"
work=$(cd "${2:-$root/run}" && pwd)
port=${SQL_PORT:-14330}
dotnet build -v q --nologo "$root/src/ProcedureConverter.vbproj" >/dev/null
dotnet build -v q --nologo "$root/stubs/SqlServerStandIn/SqlServerStandIn.vbproj" >/dev/null
cd "$work"
mono "$root/stubs/SqlServerStandIn/bin/Debug/net48/SqlServerStandIn.exe" --port "$port" --user sa --password 'Converter#1' \
  --db "$work/database.xml" --procpath "$procs" > standin.log 2>&1 &
standin=$!
trap 'kill $standin 2>/dev/null' EXIT
until grep -q listening standin.log; do kill -0 $standin || { cat standin.log; exit 1; }; sleep 0.2; done
mkdir -p C:/ProCal/Programs
for setting in "SQLServerAddress 127.0.0.1,$port" "SQLUserName sa" "SQLPassword Converter#1" "SQLDBName ProCal"; do
  set -- $setting
  printf '%s\r\n' "$2" > "C:\\ProCal\\Programs\\$1.dat"
  printf '%s\r\n' "$2" > "C:/ProCal/Programs/$1.dat"
done
MONO_IOMAP=all mono "$root/src/bin/Debug/net48/ProcedureConverter.exe"
