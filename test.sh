#!/bin/bash
# Builds every part into install/ and runs the tests under Mono on a display (xvfb-run when none).
set -e
cd "$(dirname "$0")"
dotnet build Tests/Tests.vbproj -v q -nologo
# MONO_PATH: a program that another starts through a backslash path (Shell) finds its libraries.
export MONO_IOMAP=all MONO_PATH="$PWD/install"
runner="$(dotnet nuget locals global-packages -l | sed 's/^global-packages: //')/xunit.runner.console/2.9.3/tools/net472/xunit.console.exe"
run=(mono "$runner" Tests/bin/Tests.dll -noshadow "$@")
[ -n "$DISPLAY" ] || run=(xvfb-run -a "${run[@]}")
"${run[@]}" | tee /tmp/xunit.out
status=${PIPESTATUS[0]}
line=$(grep -o 'Total: [0-9]*, Errors: [0-9]*, Failed: [0-9]*, Skipped: [0-9]*' /tmp/xunit.out | tail -1)
read -r total errors failed skipped <<<"$(echo "$line" | tr -dc '0-9 ' | tr -s ' ')"
echo "$((total - errors - failed - skipped)) passed, $((failed + errors)) failed, $skipped skipped"
[ "$status" = 0 ] && [ -n "$line" ] && [ "$((failed + errors))" = 0 ]
