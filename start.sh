#!/usr/bin/env bash
# Starts the program under Xvfb and twm with what it needs: MariaDB and the SQL Server stand-in first.
set -e
cd "$(dirname "$0")"
bash stubs/SqlServer/start.sh
dotnet build MIMENIA/src/MIMENIA.vbproj -nologo -v q
LANG=fr_FR.UTF-8 MONO_IOMAP=all exec xvfb-run -a -s "-screen 0 1600x1000x24" sh -c 'twm 2>/dev/null & exec mono MIMENIA/src/bin/Debug/MIMENIA.exe'
