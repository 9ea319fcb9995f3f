#!/usr/bin/env bash
# Starts the program with what it needs from stubs/: PostgreSQL with the SQL Server stand-in, the PDF
# printer and the SMS gateway stand-in. Needs an X display (on a machine without one: xvfb-run -a ./run.sh).
set -euo pipefail
cd "$(dirname "$0")"
bash stubs/SqlServer/start.sh
bash stubs/Printer/setup.sh >/dev/null
bash stubs/SmsGateway/start.sh
dotnet build src -v q --nologo
MONO_IOMAP=all exec mono src/bin/Debug/net48/IxleLin.exe
