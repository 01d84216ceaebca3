#!/usr/bin/env bash
# Builds everything and runs all tests, with MariaDB on loopback (db/start.sh) and a virtual display.
set -euo pipefail
cd "$(dirname "$0")"
bash db/start.sh
dotnet build BackEnd.slnx
log=$(mktemp)
MONO_IOMAP=all xvfb-run -a dotnet test BackEnd.slnx --no-build | tee "$log"
awk -F'[:,] *' '/^(Passed|Failed)!/ { p += $4; f += $2 } END { print p " passed, " f " failed" }' "$log"
