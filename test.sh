#!/usr/bin/env bash
# Builds both parts, the example program and the stand-in printer, then runs both test suites
# under Mono. Needs an X display in DISPLAY (for example Xvfb). Ends with "N passed, N failed".
set -u
cd "$(dirname "$0")"
export TEMP="${TEMP:-$(mktemp -d)}"
export Temp="${Temp:-$TEMP}" MONO_IOMAP=all
status=0
for project in 001_IxvoTix/example/Example.vbproj stubs/printer/Printer.vbproj \
               001_IxvoTix/tests/IxvoTix.Tests.vbproj 002_WPD/tests/WPD.Tests.csproj; do
  dotnet build "$project" -nologo -v quiet || status=1
done
runner="$(dotnet nuget locals global-packages --list | sed 's/^global-packages: //')"
runner="${runner%/}/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe"
passed=0; failed=0
for tests in 001_IxvoTix/tests/bin/Debug/net48/IxvoTix.Tests.dll 002_WPD/tests/bin/Debug/net48/WPD.Tests.dll; do
  out="$(timeout 600 mono "$runner" "$tests" 2>&1)" || status=1
  printf '%s\n' "$out"
  read -r total errors fails skipped < <(printf '%s\n' "$out" |
    sed -n 's/.*Total: \([0-9]*\), Errors: \([0-9]*\), Failed: \([0-9]*\), Skipped: \([0-9]*\).*/\1 \2 \3 \4/p' | tail -n 1)
  if [ -z "${total:-}" ]; then failed=$((failed + 1)); status=1; continue; fi
  passed=$((passed + total - errors - fails - skipped)); failed=$((failed + errors + fails))
done
echo "$passed passed, $failed failed"
exit $status
