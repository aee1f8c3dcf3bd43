#!/usr/bin/env bash
# Builds every project of ObvaNix.slnx and runs the xunit tests under Mono, in a virtual X display
# where there is none.
set -euo pipefail
cd "$(dirname "$0")/.."

dotnet build ObvaNix.slnx
packages=$(dotnet msbuild tests/ObvaNix.Tests.vbproj -getProperty:NuGetPackageRoot)
runner="$packages/xunit.runner.console/2.9.3/tools/net472/xunit.console.exe"
display=()
[ -n "${DISPLAY:-}" ] || display=(xvfb-run -a)

status=0
"${display[@]}" mono "$runner" tests/bin/Debug/net48/ObvaNix.Tests.dll | tee tests/bin/last-run.txt || status=$?
# xunit's summary "Total: T, Errors: E, Failed: F, Skipped: S" as one plain closing line.
sed -n 's/.*Total: \([0-9]*\), Errors: \([0-9]*\), Failed: \([0-9]*\), Skipped: \([0-9]*\).*/\1 \2 \3 \4/p' tests/bin/last-run.txt |
    while read -r total errors failed skipped; do
        echo "$((total - failed - skipped)) passed, $((failed + errors)) failed, $skipped skipped"
    done
exit $status
