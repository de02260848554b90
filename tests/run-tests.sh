#!/usr/bin/env bash
# Builds the program, its tests and the WMI stand-in, then runs the tests under Mono and Xvfb with
# the Windows stand-ins first on PATH, the WMI stand-in on MONO_PATH, a new temporary HOME, and a
# working folder that holds a "C:" folder standing in for drive C:. Prints "N passed, N failed"
# last; fails when a test fails.
set -euo pipefail
here=$(cd "$(dirname "$0")" && pwd)
dotnet build "$here/EasySystemUtility.Tests.vbproj" -nologo -v q
dotnet build "$here/../stubs/System.Management/System.Management.vbproj" -nologo -v q
packages=$(dotnet nuget locals global-packages -l | sed 's/^[^:]*: *//')
runner="$packages/xunit.runner.console/2.9.3/tools/net452/xunit.console.exe"
work=$(mktemp -d)
mkdir -p "$work/home" "$work/C:"
cd "$work"
set +e
HOME="$work/home" MONO_IOMAP=all MONO_REGISTRY_PATH="$work/registry" PATH="$here/../stubs:$PATH" \
  MONO_PATH="$here/../stubs/System.Management/bin/Debug/net48" \
  xvfb-run -a -s "-screen 0 1280x1024x24" mono "$runner" "$here/bin/Debug/net48/EasySystemUtility.Tests.dll" -parallel none -noappdomain "$@" | tee "$work/result.txt"
status=${PIPESTATUS[0]}
set -e
total=$(grep -o 'Total: [0-9]*' "$work/result.txt" | tail -1 | grep -o '[0-9]*' || echo 0)
failed=$(grep -o 'Failed: [0-9]*' "$work/result.txt" | tail -1 | grep -o '[0-9]*' || echo 0)
errors=$(grep -o 'Errors: [0-9]*' "$work/result.txt" | tail -1 | grep -o '[0-9]*' || echo 0)
echo "$((total - failed)) passed, $((failed + errors)) failed"
[ "$status" -eq 0 ] && [ "$total" -gt 0 ]
