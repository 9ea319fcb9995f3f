#!/usr/bin/env bash
# Builds everything and runs all tests, after starting what they need from stubs/: PostgreSQL with
# the SQL Server stand-in on a fresh database, the PDF printer and the SMS gateway stand-in.
set -euo pipefail
cd "$(dirname "$0")"
export MONO_IOMAP=all
bash stubs/SqlServer/start.sh --fresh
bash stubs/Printer/setup.sh >/dev/null
bash stubs/SmsGateway/start.sh
xvfb-run -a dotnet test tests/IxleLin.Tests
