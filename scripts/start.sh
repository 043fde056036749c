#!/bin/bash
# Builds the site, starts PostgreSQL with the schema and the sample data and the site on localhost,
# prints the address of ShowMelvoTor.aspx and runs until stopped (Ctrl+C).
set -e
source "$(dirname "$0")/services.sh"
trap stop_services EXIT
trap 'exit 0' INT TERM
dotnet build "$ROOT/src/FennorenTOTransaction.vbproj" -nologo -v quiet
start_database "$ROOT/src/Database/Schema.sql" "$ROOT/src/Database/SampleData.sql"
start_site
echo "http://localhost:$SITE_PORT/ShowMelvoTor.aspx"
wait
