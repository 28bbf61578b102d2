#!/bin/bash
# The test command: builds the program, its stand-ins and its tests, starts what the tests need (MariaDB with a data
# folder of its own, the SQL Server stand-in on a port of its own, Xvfb), runs the tests under Mono, stops it all,
# and prints "N passed, N failed". Exits non-zero on a failure.
set -u
root=$(cd "$(dirname "$0")/.." && pwd)
cd "$root"
dotnet build stubs/SqlServerStandIn -nologo -v q || exit 1
dotnet build tests/talvovio.Tests -nologo -v q || exit 1

export STANDIN_DATA=$(mktemp -d /tmp/talvovio-test.XXXX) STANDIN_PORT=${STANDIN_PORT:-14331} STANDIN_BROWSER_PORT=0 STANDIN_MYSQL_PORT=${STANDIN_MYSQL_PORT:-3317}
export NTLM_USER_FILE=$STANDIN_DATA/ntlm-user
export TALVOVIO_TEST_SERVER="127.0.0.1,$STANDIN_PORT"
bash stubs/SqlServerStandIn/start-services.sh start || exit 1

Xvfb :${TEST_DISPLAY:-97} -screen 0 1280x1024x24 -nolisten tcp >/dev/null 2>&1 &
xvfb=$!
export DISPLAY=:${TEST_DISPLAY:-97} MONO_IOMAP=all
sleep 1

out=$STANDIN_DATA/xunit.log
timeout 1800 mono ~/.nuget/packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe \
  tests/talvovio.Tests/bin/Debug/net48/talvovio.Tests.dll -parallel none -noshadow -noappdomain "$@" 2>&1 | tee "$out"
rc=${PIPESTATUS[0]}

kill $xvfb 2>/dev/null
bash stubs/SqlServerStandIn/start-services.sh stop
total=$(grep -oE 'Total: [0-9]+' "$out" | tail -1 | grep -oE '[0-9]+')
failed=$(grep -oE 'Failed: [0-9]+' "$out" | tail -1 | grep -oE '[0-9]+')
errors=$(grep -oE 'Errors: [0-9]+' "$out" | tail -1 | grep -oE '[0-9]+')
skipped=$(grep -oE 'Skipped: [0-9]+' "$out" | tail -1 | grep -oE '[0-9]+')
total=${total:-0}; failed=$(( ${failed:-0} + ${errors:-0} )); skipped=${skipped:-0}
# The runner's totals decide; its exit code only where it printed none (WinForms finalizers may throw at Mono's
# shutdown, after the totals are out).
[ "$total" -gt 0 ] && rc=0
rm -rf "$STANDIN_DATA"
echo "$(( total - failed - skipped )) passed, $failed failed"
[ "$rc" -eq 0 ] && [ "$failed" -eq 0 ] && [ "$total" -gt 0 ]
