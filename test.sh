#!/usr/bin/env bash
# Builds every part and runs all the tests (xunit's console runner under Mono, on an Xvfb display).
set -euo pipefail
cd "$(dirname "$0")"
tests="001_RegistryEditor/tests/RegistryEditor.Tests.vbproj 003_VBNETExample/tests/VBNETExample.Tests.vbproj 002_BelriLia/tests/BelriLia.Tests.csproj"
runner="$(dotnet nuget locals global-packages --list | sed 's/^global-packages: //')xunit.runner.console/2.9.3/tools/net472/xunit.console.exe"
home=$(mktemp -d)   # the tests' own HOME: Mono keeps the current user's registry under it
passed=0 failed=0 status=0
for proj in $tests; do
  name=$(basename "$proj" .vbproj); name=${name%.csproj}
  dotnet build "$proj" -nologo -v q -o "build/$name"
  log=$(mktemp)
  HOME=$home MONO_IOMAP=all xvfb-run -a mono "$runner" "build/$name/$name.dll" -noshadow 2>&1 | tee "$log" || status=1
  total=$(sed -n 's/.*Total: \([0-9]*\), Errors: \([0-9]*\), Failed: \([0-9]*\).*/\1 \2 \3/p' "$log")
  [ -n "$total" ] || { status=1; total="0 1 0"; }
  set -- $total; passed=$((passed + $1 - $2 - $3)); failed=$((failed + $2 + $3))
done
echo "$passed passed, $failed failed"
[ "$failed" -eq 0 ] && exit $status || exit 1
