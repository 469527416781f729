#!/usr/bin/env bash
# The test command: builds the program, its stand-ins and the tests, and runs them under Mono.
set -euo pipefail
cd "$(dirname "$0")/.."
export MONO_IOMAP=all
dotnet test tests/TORVITIA.Tests.vbproj "$@"
