#!/usr/bin/env bash
# The test command: builds the program, its stand-ins and the tests, and runs them under Mono.
set -euo pipefail
cd "$(dirname "$0")/.."
tmp="$(mktemp -d)"
# The tests start socat and the programmer stand-in from their folder: stop what is left of them.
trap 'pkill -f "$PWD/tests/bin/" || true; rm -rf "$tmp"' EXIT
stubs/monoconfig.sh "$tmp/mono.config"
export MONO_CONFIG="$tmp/mono.config" MONO_IOMAP=all
dotnet test tests/TORVITIA.Tests.vbproj "$@"
