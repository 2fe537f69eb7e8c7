#!/usr/bin/env bash
# The README's test command: installs what is missing, starts the stand-ins on a fresh test
# database, builds, runs the NUnit tests under Mono and Xvfb and prints "N passed, N failed".
set -euo pipefail
cd "$(dirname "$0")/.."
bash start.sh --prepare
db="${VELVOVEX_TESTDB:-VelvoVexTest}"
psql -q -h 127.0.0.1 -p "${SQLSTANDIN_PGPORT:-55432}" -U postgres -c "DROP DATABASE IF EXISTS ${db,,} WITH (FORCE)"
dotnet build tests/VelvoVex.Tests.vbproj -nologo -v q
# The runner is copied beside the tests' own Data.txt and backupdata.txt, which point the
# program at the test database: the program reads them beside the exe that started it.
rm -rf tests/bin/runner
cp -r "$(dotnet nuget locals global-packages -l | sed 's/^global-packages: //')/nunit.consolerunner/3.16.3/tools" tests/bin/runner
sed "s/VelvoVexTest/$db/; s/,1433/,${SQLSTANDIN_PORT:-1433}/" tests/Data.txt > tests/bin/runner/Data.txt
sed "s/VelvoVexTest/$db/" tests/backupdata.txt > tests/bin/runner/backupdata.txt
export MONO_IOMAP=all
status=0
# A home of its own, so that Mono keeps no dialog settings (last folder, file names) between runs.
HOME=$(mktemp -d) xvfb-run -a mono tests/bin/runner/nunit3-console.exe tests/bin/Debug/net48/VelvoVex.Tests.dll --inprocess --noheader --result=tests/bin/TestResult.xml "$@" || status=$?
run=$(grep -o '<test-run [^>]*' tests/bin/TestResult.xml)
passed=$(sed -E 's/.* passed="([0-9]+)".*/\1/' <<<"$run")
failed=$(sed -E 's/.* failed="([0-9]+)".*/\1/' <<<"$run")
echo "$passed passed, $failed failed"
exit $status
