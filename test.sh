#!/usr/bin/env bash
# Installs what the program and its tests need, builds both and runs the tests under Xvfb.
set -eo pipefail
cd "$(dirname "$0")"
packages="mono-runtime libmono-cil-dev libgdiplus xvfb xauth cups printer-driver-cups-pdf fonts-urw-base35"
dpkg -s $packages >/dev/null 2>&1 || { apt-get update -qq && DEBIAN_FRONTEND=noninteractive apt-get install -y -qq $packages; }
bash stubs/printer.sh
dotnet build tests/NumberPuzzleTrainer.Tests.vbproj
rc=0
xvfb-run -a mono "${NUGET_PACKAGES:-$HOME/.nuget/packages}/nunit.consolerunner/3.16.3/tools/nunit3-console.exe" \
    tests/bin/Debug/net48/NumberPuzzleTrainer.Tests.dll --noresult | tee /tmp/nunit.log || rc=$?
sed -n 's/^ *Test Count: [0-9]*, Passed: \([0-9]*\), Failed: \([0-9]*\).*/\1 passed, \2 failed/p' /tmp/nunit.log
exit $rc
