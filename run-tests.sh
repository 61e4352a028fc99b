#!/bin/bash
# Builds everything and runs every test under Mono; the last line is "N passed, N failed".
# Run under xvfb-run where there is no display.
set -uo pipefail
cd "$(dirname "$0")"
export MONO_IOMAP=all
dotnet build TaxForms.slnx -c Release -nologo -v q || exit 1
runner="${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe"
results=$(mktemp -d)
status=0
for dll in tests/*/bin/Release/net48/*.Tests.dll; do
  (cd "$(dirname "$dll")" && mono "$runner" "$(basename "$dll")" -noshadow -xml "$results/$(basename "$dll").xml") || status=1
done
sum() { grep -ho "<assembly [^>]*" "$results"/*.xml 2>/dev/null | grep -o " $1=\"[0-9]*\"" | grep -o "[0-9]*" | awk '{s+=$1} END {print s+0}'; }
passed=$(sum passed); failed=$(( $(sum failed) + $(sum errors) ))
echo "$passed passed, $failed failed"
[ "$status" -eq 0 ] && [ "$passed" -gt 0 ] && [ "$failed" -eq 0 ]
