#!/usr/bin/env bash
# Builds LanraNix.sln; with "test", runs every test assembly under Mono (in one Xvfb display where there is none).
set -euo pipefail
cd "$(dirname "$0")"
export MONO_IOMAP=all
if [ "${1:-}" != "test-run" ]; then
  dotnet build LanraNix.sln -nologo -v q -clp:ErrorsOnly
  [ "${1:-}" = "test" ] || exit 0
  if [ -z "${DISPLAY:-}" ]; then exec xvfb-run -a -s "-screen 0 1280x1024x24" "$0" test-run; fi
fi
runner="${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe"
passed=0; failed=0; status=0
for dll in tests/*/bin/Debug/net48/*.Tests.dll; do
  out=$(mono "$runner" "$dll" -noshadow 2>&1) || status=1
  echo "$out"
  line=$(echo "$out" | grep -E 'Total: [0-9]+, Errors' | tail -1 || true)
  [ -n "$line" ] || { echo "no test summary from $dll"; status=1; continue; }
  total=$(echo "$line" | sed -E 's/.*Total: ([0-9]+).*/\1/'); bad=$(echo "$line" | sed -E 's/.*Failed: ([0-9]+).*/\1/')
  errs=$(echo "$line" | sed -E 's/.*Errors: ([0-9]+).*/\1/')
  passed=$((passed + total - bad - errs)); failed=$((failed + bad + errs))
done
echo "$passed passed, $failed failed"
[ "$passed" -gt 0 ] || status=1
[ "$failed" -eq 0 ] || status=1
exit $status
