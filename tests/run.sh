#!/usr/bin/env bash
# The test command: builds the program, its stand-ins and the tests, and runs them under Mono.
# Each test class runs in a test host of its own: the program keeps its state in modules and in
# its default form instances, as one run of the program does.
set -uo pipefail
cd "$(dirname "$0")/.."
tmp="$(mktemp -d)"
# The tests start socat and the programmer stand-in from their folder: stop what is left of them.
trap 'pkill -f "$PWD/tests/bin/" || true; rm -rf "$tmp"' EXIT
stubs/monoconfig.sh "$tmp/mono.config"
export MONO_CONFIG="$tmp/mono.config" MONO_IOMAP=all

dotnet build tests/TORVITIA.Tests.vbproj -nologo -v q || exit 1
passed=0
failed=0
for class in $(sed -n 's/^Public Class \([A-Za-z]*Tests\)$/\1/p' tests/*.vb | sort); do
  timeout 600 dotnet test tests/TORVITIA.Tests.vbproj --no-build -nologo --filter "FullyQualifiedName~TORVITIA.Tests.$class." | tee "$tmp/out"
  result=$?
  summary="$(grep -E 'Failed: +[0-9]+, Passed: +[0-9]+' "$tmp/out" | tail -1)"
  p="$(sed -E 's/.*Passed: +([0-9]+).*/\1/' <<<"$summary")"
  f="$(sed -E 's/.*Failed: +([0-9]+).*/\1/' <<<"$summary")"
  if [ -z "$summary" ] || { [ "$result" != 0 ] && [ "${f:-0}" = 0 ]; }; then f=$(( ${f:-0} + 1 )); fi
  passed=$(( passed + ${p:-0} ))
  failed=$(( failed + ${f:-0} ))
  pkill -f "$PWD/tests/bin/" || true
done
echo "$passed passed, $failed failed"
[ "$failed" = 0 ] && [ "$passed" -gt 0 ]
