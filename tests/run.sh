#!/usr/bin/env bash
# Builds the whole solution and runs every test project under Mono with the xunit console runner.
# Ends with the line "N passed, N failed"; exits non-zero when the build or a test fails.
set -u
cd "$(dirname "$0")/.."
dotnet build LanroBex.sln -nologo -v q || exit 1
runner=${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe
total=0; failed=0; rc=0
for dll in tests/*/bin/Debug/net48/*.Tests.dll; do
  out=$(MONO_IOMAP=all xvfb-run -a mono "$runner" "$dll" -noshadow -parallel none 2>&1)
  [[ $? -eq 0 ]] || rc=1
  echo "$out"
  line=$(grep -E 'Total: [0-9]+, Errors: [0-9]+, Failed: [0-9]+' <<<"$out" | tail -1)
  [[ -n $line ]] || { rc=1; continue; }
  t=$(sed -E 's/.*Total: ([0-9]+).*/\1/' <<<"$line")
  e=$(sed -E 's/.*Errors: ([0-9]+).*/\1/' <<<"$line")
  f=$(sed -E 's/.*Failed: ([0-9]+).*/\1/' <<<"$line")
  s=$(sed -E 's/.*Skipped: ([0-9]+).*/\1/' <<<"$line")
  total=$((total + t - s)); failed=$((failed + f + e))
done
passed=$((total - failed))
echo "$passed passed, $failed failed"
[[ $failed -eq 0 && $rc -eq 0 ]]
