#!/usr/bin/env bash
# Prepares what the program (006) needs beside it, for start.sh and tests/run.sh: the folders its settings name, the
# company's certificate with which SPM signs the electronic tickets (a self-signed stand-in, made once), and in each
# folder given (where the program or a test assembly runs) the settings files C:\Torberio-Data\Conx.ini (this
# machine's server) and Update.ini (the export folder RUTA, with its ZIP folder): Mono tests such a name as written
# and opens it below the folder C:/Torberio-Data, so both are made; and the folder C:/Torberio-ERP/TRF where the
# replenishment import writes its templates (a folder made as C:\Torberio-ERP\TRF is one name under Mono). Mono's file
# dialogs open on the user's desktop folder and stop on a message when it is missing: it is made too.
set -eu
cd "$(dirname "$0")"
grep -o '/var/lib/telvizo/[^"]*' src/Mantenimientos.Win/App.config | sort -u | xargs mkdir -p
mkdir -p "$(sed -n 's/^RUTA=//p' src/Mantenimientos.Win/Torberio-Data/Update.ini)/ZIP"
bash stubs/Certificado/crear.sh >/dev/null
[ -z "${HOME:-}" ] || mkdir -p "$HOME/Desktop"
for d in "$@"; do
  mkdir -p "$d/C:/Torberio-Data" "$d/C:/Torberio-ERP/TRF"
  for f in src/Mantenimientos.Win/Torberio-Data/*.ini; do cp "$f" "$d/C:/Torberio-Data/"; cp "$f" "$d/C:\\Torberio-Data\\${f##*/}"; done
done
