#!/usr/bin/env bash
# Starts the program (006): builds it, brings up what it needs when it is not running (PostgreSQL with the
# SQL Server stand-in, RabbitMQ, the WhatsApp stand-in), makes the folders its settings name, and runs it
# under Mono; on a machine without a display, under Xvfb.
set -eu
cd "$(dirname "$0")"
dotnet build src/Mantenimientos.Win/MantenimientosWin.vbproj -nologo -v q -clp:ErrorsOnly
bash stubs/SqlServer/start.sh
bash stubs/RabbitMQ/start.sh
bash stubs/WhatsApp/start.sh
# The folders its settings name, the company's certificate and its C:\Torberio-Data settings files.
bash preparar.sh src/Mantenimientos.Win/bin/Debug
export MONO_IOMAP=all
# The ticket printer that the code reaches through Shell("print /d:..."): the spool stand-in of stubs/Print.
export PATH="$PWD/stubs/Print:$PATH"
# The code writes and reads dates as dd/MM/yyyy, the regional setting of the machines it was made for (Peru).
cd src/Mantenimientos.Win/bin/Debug
if [ -n "${DISPLAY:-}" ]; then exec env LANG=es_PE.UTF-8 mono MantenimientosWin.exe; fi
exec xvfb-run -a -s "-screen 0 1280x1024x24" env LANG=es_PE.UTF-8 mono MantenimientosWin.exe
