#!/usr/bin/env bash
# Builds every part and runs every test project under Mono (xunit console runner, inside Xvfb).
# Needs MariaDB up with the shipped schema (scripts/mariadb.sh) and, for the device tests, the PLC
# stand-in (scripts/plc.sh), which this script starts itself when it is there.
set -e
cd "$(dirname "$0")/.."
export MONO_IOMAP=all
dotnet build TingimentoTextil.slnx -nologo -v q -clp:ErrorsOnly
[ -x scripts/plc.sh ] && scripts/plc.sh start
runner=$(ls ~/.nuget/packages/xunit.runner.console/2.9.3/tools/net472/xunit.console.exe)
passed=0; failed=0; rc=0
for dll in tests/*/bin/Debug/*.Tests.dll; do
  for try in 1 2; do
    # A run that ends with no summary was killed by Mono itself (a rare native crash in libgdiplus
    # when a form closes): it is run once more; failed tests are never run again.
    out=$(xvfb-run -a -s "-screen 0 1280x1024x24" mono "$runner" "$dll" -parallel none -noshadow 2>&1) || true
    echo "$out" | grep -v '^\s*$' | grep -v 'Discover\|Starting\|Finished' || true
    t=$(echo "$out" | sed -nE 's/.*Total: ([0-9]+), Errors: ([0-9]+), Failed: ([0-9]+), Skipped: ([0-9]+).*/\1 \2 \3 \4/p' | tail -1)
    [ -n "$t" ] && break
    echo "no result from $dll (run $try)"
  done
  [ -n "$t" ] || { rc=1; continue; }
  set -- $t; passed=$((passed + $1 - $3 - $4)); failed=$((failed + $2 + $3))
done
echo "Tests: $passed passed, $failed failed"
[ $failed -eq 0 ] && exit $rc || exit 1
