#!/usr/bin/env bash
# Builds everything, starts MariaDB and the SQL Server stand-in on a fresh test database, runs the
# NUnit tests under Xvfb with Mono and prints "N passed, N failed".
set -uo pipefail
cd "$(dirname "$0")/.."
dotnet build MIMENIA.slnx -nologo -v q || exit 1
# A fresh database of its own, on ports of its own, for every run.
export MIMENIA_DB_DIR=/tmp/mimenia-test-db MIMENIA_DB_PORT=3317 MIMENIA_SQL_PORT=1443
[ -f "$MIMENIA_DB_DIR/mysqld.pid" ] && kill "$(cat "$MIMENIA_DB_DIR/mysqld.pid")" 2>/dev/null && sleep 2
pkill -f "SqlServer.dll --port $MIMENIA_SQL_PORT" 2>/dev/null
rm -rf "$MIMENIA_DB_DIR"
bash stubs/SqlServer/start.sh || exit 1
export MONO_IOMAP=all LANG=fr_FR.UTF-8
nunit=$(ls ~/.nuget/packages/nunit.consolerunner/3.16.3/tools/nunit3-console.exe)
cp -r 001_MIMENIA/src/Etat "$(dirname "$nunit")/" 2>/dev/null
mkdir -p tests/out
xvfb-run -a -s "-screen 0 1600x1000x24" mono "$nunit" tests/bin/Debug/MIMENIA.Tests.dll --inprocess \
  --result=tests/out/TestResult.xml --noheader "$@"
run=$(grep -o '<test-run [^>]*>' tests/out/TestResult.xml 2>/dev/null)
passed=$(sed -n 's/.* passed="\([0-9]*\)".*/\1/p' <<<"$run")
failed=$(sed -n 's/.* failed="\([0-9]*\)".*/\1/p' <<<"$run")
echo "${passed:-0} passed, ${failed:-0} failed"
[ -n "$passed" ] && [ "${failed:-1}" = 0 ]
