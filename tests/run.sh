#!/usr/bin/env bash
# The test command: builds the program, the stand-ins and the tests, starts the server stand-in on a
# fresh data file holding the rows of tests/seed/*.xml (TODAY there is today's date), runs the
# tests under Xvfb (arguments go to the xunit runner, e.g. -class NAME), stops the server.
set -euo pipefail
cd "$(dirname "$0")/.."
dotnet build stubs/AjaxServer -nologo -v q
dotnet build tests -nologo -v q
data=$(mktemp -d)/data.xml
{ echo '<ServerData>'; cat tests/seed/*.xml; echo '</ServerData>'; } | sed "s/TODAY/$(date +%F)/g" > "$data"
mono stubs/AjaxServer/bin/Debug/net48/AjaxServer.exe 8642 "$data" &
server=$!
trap 'kill $server 2>/dev/null || true' EXIT
sleep 2
kill -0 $server
export LANG=en_GB.UTF-8 MONO_IOMAP=all
out=$(mktemp)
set +e
xvfb-run -a mono ~/.nuget/packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe \
  tests/bin/Debug/net48/ChequePrintSystem.Tests.exe -noappdomain -parallel none "$@" | tee "$out"
status=${PIPESTATUS[0]}
sed -n 's/.*Total: \([0-9]*\), Errors: \([0-9]*\), Failed: \([0-9]*\), Skipped: \([0-9]*\).*/\1 \2 \3 \4/p' "$out" |
  while read -r total errors failed skipped; do
    echo "$((total - errors - failed - skipped)) passed, $((errors + failed)) failed, $skipped skipped"
  done
exit "$status"
