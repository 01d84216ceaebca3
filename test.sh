#!/usr/bin/env bash
# Builds everything and runs all tests, with MariaDB on loopback (db/start.sh) and a virtual display.
set -euo pipefail
cd "$(dirname "$0")"
bash db/start.sh
dotnet build BackEnd.slnx
MONO_IOMAP=all xvfb-run -a dotnet test BackEnd.slnx --no-build
