#!/usr/bin/env bash
# Builds every project, then runs each program's tests with the xunit console runner under Mono.
# Needs a display: DISPLAY set (Xvfb), or xvfb-run is used.
set -u
cd "$(dirname "$0")"
if [ -z "${DISPLAY:-}" ]; then exec xvfb-run -a "$0" "$@"; fi
# The stand-ins for Windows programs (stubs/notepad.exe, stubs/control.exe) come first on PATH.
export PATH="$PWD/stubs:$PATH" MONO_IOMAP=all
dotnet build WindowsApplications.sln -nologo -v q || exit 1
passed=0; failed=0; rc=0
for dir in */tests/bin/Debug/net48; do
  out=$(cd "$dir" && mono xunit.console.exe Tests.dll -noappdomain 2>&1) || rc=1
  echo "$out"
  total=$(echo "$out" | sed -n 's/.*Tests  Total: \([0-9]*\), Errors: \([0-9]*\), Failed: \([0-9]*\).*/\1 \2 \3/p')
  [ -n "$total" ] || { rc=1; continue; }
  set -- $total
  passed=$((passed + $1 - $2 - $3)); failed=$((failed + $2 + $3))
done
echo "$passed passed, $failed failed"
[ "$failed" -eq 0 ] || rc=1
exit $rc
