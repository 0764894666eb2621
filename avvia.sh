#!/usr/bin/env bash
# Starts TellaVik as README says: builds it, starts the stand-in of the fiscal service and of the
# update server (stubs/ServizioStub) on 127.0.0.1:8765, points the update addresses of the built
# TellaVik.exe.config at it, and opens the program under Xvfb (or on $DISPLAY if one is set).
set -euo pipefail
cd "$(dirname "$0")"
dotnet build -v q -nologo src/TellaVik.vbproj >/dev/null
dotnet build -v q -nologo stubs/ServizioStub.vbproj >/dev/null
mono stubs/bin/Debug/ServizioStub.exe --porta 8765 --apikey DEMO-KEY --password demo \
  --denominazione "Bar Demo snc" --indirizzo "Via Roma 1, Roma" --contratto DEMO-1 \
  --scadenza 2027-12-31 --versione "${VERSIONE_PUBBLICATA:-1.0.0.0}" \
  --pacchetto "${PACCHETTO:-}" &
stub=$!
trap 'kill $stub' EXIT
sed -i -E 's#https?://[^<]*/aggiornamenti/#http://127.0.0.1:8765/public/file/aggiornamenti/#' src/bin/Debug/TellaVik.exe.config
cd src/bin/Debug
export MONO_IOMAP=all LANG=it_IT.UTF-8
if [ -n "${DISPLAY:-}" ]; then mono TellaVik.exe; else xvfb-run -a -s "-screen 0 1280x1024x24" mono TellaVik.exe; fi
