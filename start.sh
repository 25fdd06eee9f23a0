#!/bin/bash
# Starts H1208MT: sets up PostgreSQL and the database, builds, and runs the program under Mono,
# under xvfb-run where no display is given.
set -e
cd "$(dirname "$0")"
bash src/db/setup.sh
dotnet build src/H1208MT.vbproj -nologo -v q
cd src/bin/Debug/net48
export MONO_IOMAP=all
if [ -n "${DISPLAY:-}" ]; then exec mono H1208MT.exe; fi
exec xvfb-run -a -s "-screen 0 1280x1024x24" mono H1208MT.exe
