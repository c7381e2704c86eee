#!/usr/bin/env bash
# Builds the tester and runs every test, starting what they need first.
set -e
source "$(dirname "$0")/env.sh"
start_all
cd "$ROOT"
dotnet test tests/ProductFunctionTester.Tests 2>&1 | tee "$RUN/test.log"
test "${PIPESTATUS[0]}" -eq 0
