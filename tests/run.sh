#!/usr/bin/env bash
# Builds every project of ObvaNix.slnx, starts the Landator DB service stand-in for the tests on
# port 8732 (see tests/App.config), runs the xunit tests under Mono in a virtual X display of their
# own, on a display number that Xvfb finds free, so a set but unreachable DISPLAY does not matter,
# and stops both. The runner is the copy in the tests' output folder, whose config is tests/App.config.
set -euo pipefail
cd "$(dirname "$0")/.."

dotnet build ObvaNix.slnx

mono stubs/LandatorDBService/bin/Debug/net48/LandatorDBServiceStub.exe 8732 tester secret &
stub=$!
Xvfb -displayfd 3 -nolisten tcp 3>tests/bin/display.txt 2>tests/bin/xvfb.log &
xvfb=$!
trap 'kill $stub $xvfb' EXIT
for _ in $(seq 50); do (exec 3<>/dev/tcp/127.0.0.1/8732) 2>/dev/null && break; sleep 0.2; done
for _ in $(seq 50); do [ -s tests/bin/display.txt ] && break; sleep 0.2; done
[ -s tests/bin/display.txt ] || { cat tests/bin/xvfb.log; echo "Xvfb did not start" >&2; exit 1; }
export DISPLAY=:$(cat tests/bin/display.txt)

status=0
mono tests/bin/Debug/net48/xunit.console.exe tests/bin/Debug/net48/ObvaNix.Tests.dll -noappdomain | tee tests/bin/last-run.txt || status=$?
# xunit's summary "Total: T, Errors: E, Failed: F, Skipped: S" as one plain closing line.
sed -n 's/.*Total: \([0-9]*\), Errors: \([0-9]*\), Failed: \([0-9]*\), Skipped: \([0-9]*\).*/\1 \2 \3 \4/p' tests/bin/last-run.txt |
    while read -r total errors failed skipped; do
        echo "$((total - failed - skipped)) passed, $((failed + errors)) failed, $skipped skipped"
    done
exit $status
