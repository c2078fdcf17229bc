#!/usr/bin/env bash
# Builds the solution and runs the tests (README: "Test"). Arguments go to dotnet test (e.g. --filter).
# Ports: CARE_PGPORT (PostgreSQL, default 5433), CARE_PORT (the site the screen tests start, default 18080).
set -euo pipefail
cd "$(dirname "$0")/.."
export MONO_IOMAP=all
bash tools/db.sh
dotnet build tests/CARE.Tests/CARE.Tests.vbproj -nologo -v q -clp:ErrorsOnly
sed -i "s/Port=[0-9]*;/Port=${CARE_PGPORT:-5433};/" tests/CARE.Tests/bin/Debug/net48/CARE.Tests.dll.config
dotnet test tests/CARE.Tests/CARE.Tests.vbproj --no-build "$@"
