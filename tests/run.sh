#!/usr/bin/env bash
# The test command: builds the program, the stand-ins and the tests, starts the server stand-in on a
# fresh data file holding the rows of tests/seed.xml, runs the tests under Xvfb, stops the server.
set -euo pipefail
cd "$(dirname "$0")/.."
dotnet build stubs/AjaxServer -nologo -v q
dotnet build tests -nologo -v q
data=$(mktemp -d)/data.xml
cp tests/seed.xml "$data"
mono stubs/AjaxServer/bin/Debug/net48/AjaxServer.exe 8642 "$data" &
server=$!
trap 'kill $server' EXIT
sleep 2
export LANG=en_GB.UTF-8 MONO_IOMAP=all
xvfb-run -a mono ~/.nuget/packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe \
  tests/bin/Debug/net48/ChequePrintSystem.Tests.dll -noappdomain -parallel none
