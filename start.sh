#!/bin/bash
# Starts PontBascule (README: "Start"): builds it with its stand-in programs into out/app, makes
# the database from schema.sql when there is none, and runs it under Mono on the display (Xvfb
# where there is none).
set -eo pipefail
cd "$(dirname "$0")"
dotnet build -nologo -v q PontBascule/PontBascule.vbproj -o out/app
dotnet build -nologo -v q "stubs/programs/ConfigurationAlbetix/ConfigurationAlbetix.vbproj" -o out/app
dotnet build -nologo -v q stubs/programs/Capture/Capture.vbproj -o out/capture
cp out/capture/native/Capture.exe out/app/Capture.exe
cd out/app
# Mono's Shell starts a program by its full path only: CheminAPP is this folder's.
printf '[Chemin]\r\nCheminAPP=%s\r\n' "$PWD" > CheminAPP.ini
[ -e Pont_be.db ] || sqlite3 Pont_be.db < schema.sql
export MONO_IOMAP=all LANG=${LANG:-fr_FR.UTF-8}
if [ -n "$DISPLAY" ]; then exec mono PontBascule.exe; else exec xvfb-run -a mono PontBascule.exe; fi
