#!/usr/bin/env bash
# Builds both parts and runs every test under Xvfb, in a home folder of their own (settings, meets).
set -euo pipefail
cd "$(dirname "$0")"
RUNNER="${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3/tools/net472/xunit.console.exe"
TESTS="001_ObtaTra/tests/ObtaTra.Tests 002_MelroTec/tests/MelroTec.Tests"
for t in $TESTS; do
  dotnet build -nologo -v q "$t.vbproj"
done
export MONO_IOMAP=all
export HOME="$(mktemp -d)"
for t in $TESTS; do
  xvfb-run -a mono "$RUNNER" "$(dirname "$t")/bin/Debug/net48/$(basename "$t").dll"
done
