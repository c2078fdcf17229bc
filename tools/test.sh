#!/usr/bin/env bash
# Builds the solution and runs the tests (README: "Test").
set -euo pipefail
cd "$(dirname "$0")/.."
export MONO_IOMAP=all
bash tools/db.sh
dotnet test tests/CARE.Tests/CARE.Tests.vbproj
