#!/usr/bin/env bash
# Starts H2803KC on the sample database (created and filled when it is not there yet),
# on the user's display. Needs PostgreSQL running (see README).
set -euo pipefail
cd "$(dirname "$0")"
db/setup.sh
dotnet build src -c Release -nologo -v q
cd src/bin/Release/net48
LANG=ja_JP.UTF-8 MONO_IOMAP=all exec mono H2803KC.exe
