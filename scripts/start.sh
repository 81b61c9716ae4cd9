#!/usr/bin/env bash
# Starts the database with sample data and the site on http://127.0.0.1:8080 (stand-in inbox: stubs/inbox).
source "$(dirname "$0")/lib.sh"
install_missing
build
make_database eclaim "$ROOT/db/sample-data.sql"
start_site "$ROOT/run/start" 8080 eclaim "$ROOT/stubs/inbox"
echo "Open http://127.0.0.1:8080/Insurance/EClaimRemittanceDownload.aspx"
echo "Sign in with user code admin, hospital code H01."
