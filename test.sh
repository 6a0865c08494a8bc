#!/usr/bin/env bash
# Builds the program and its tests and runs the tests under Xvfb (needs mono-complete, xvfb, sqlite3).
set -euo pipefail
cd "$(dirname "$0")"
export MONO_IOMAP=all
# The same culture as the start command: US dates and money.
export LANG=en_US.UTF-8
# The tests keep the install settings in a registry of their own, not the machine's.
export MONO_REGISTRY_PATH="$(mktemp -d)"
xvfb-run -a dotnet test tests/BRALENO.Tests.vbproj "$@"
