#!/usr/bin/env bash
# Builds everything, starts MariaDB and the SQL Server stand-in on a fresh test database of its own
# (its own folder and ports, so runs don't meet), runs the NUnit tests under Xvfb and twm with Mono and prints
# "N passed, N failed". Arguments go to nunit3-console (e.g. --where "class == MIMENIA.Tests.PosTests").
set -uo pipefail
cd "$(dirname "$0")/.."
dotnet build MIMENIA.slnx -nologo -v q || exit 1
run=$(mktemp -d /tmp/mimenia-test.XXXXXX)
export MIMENIA_DB_DIR=$run MIMENIA_DB_PORT=$((20000 + RANDOM % 20000))
export MIMENIA_SQL_PORT=$((MIMENIA_DB_PORT + 1)) XDG_DATA_HOME=$run/home XDG_CONFIG_HOME=$run/home
stop() {
  pkill -f "SqlServer.dll --port $MIMENIA_SQL_PORT" 2>/dev/null
  [ -f "$run/mysqld.pid" ] && kill "$(cat "$run/mysqld.pid")" 2>/dev/null
}
trap stop EXIT
bash stubs/SqlServer/start.sh || exit 1
export MONO_IOMAP=all LANG=fr_FR.UTF-8
nunit=$(ls ~/.nuget/packages/nunit.consolerunner/3.16.3/tools/nunit3-console.exe)
cp -r MIMENIA/src/Etat "$(dirname "$nunit")/" 2>/dev/null
timeout 1800 xvfb-run -a -s "-screen 0 1600x1000x24" sh -c 'twm 2>/dev/null & exec mono "$@"' sh "$nunit" tests/bin/Debug/MIMENIA.Tests.dll \
  --inprocess --result="$run/TestResult.xml" --noheader --labels=Before --timeout=180000 "$@"
result=$(grep -o '<test-run [^>]*>' "$run/TestResult.xml" 2>/dev/null)
passed=$(sed -n 's/.* passed="\([0-9]*\)".*/\1/p' <<<"$result")
failed=$(sed -n 's/.* failed="\([0-9]*\)".*/\1/p' <<<"$result")
echo "${passed:-0} passed, ${failed:-0} failed"
[ -n "$passed" ] && [ "${failed:-1}" = 0 ]
