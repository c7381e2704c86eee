#!/usr/bin/env bash
# Starts the tester with everything it needs on this machine: the database servers with their
# schemas, the jig stand-in on its serial line, the instrument and camera stand-ins' settings.
set -e
source "$(dirname "$0")/env.sh"
start_all
cd "$ROOT"
dotnet build src -v q -nologo
exec mono src/bin/Debug/net48/ProductFunctionTester.exe
