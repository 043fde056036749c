#!/bin/bash
# Builds and runs the tests against their own PostgreSQL (schema, sample and test data) and the
# site, then stops both.
set -e
source "$(dirname "$0")/services.sh"
trap stop_services EXIT
dotnet build "$ROOT/tests" -nologo -v quiet
start_database "$ROOT/src/Database/Schema.sql" "$ROOT/src/Database/SampleData.sql" "$ROOT/tests/TestData.sql"
start_site
dotnet test "$ROOT/tests" --no-build -nologo
