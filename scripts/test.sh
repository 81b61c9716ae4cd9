#!/usr/bin/env bash
# Installs what is missing, builds, and runs every test: a throwaway database (eclaim_test) and a test site on
# 127.0.0.1:8081 whose stand-in inbox is tests/data/inbox.
source "$(dirname "$0")/lib.sh"
install_missing
build
make_database eclaim_test "$ROOT/tests/data/seed.sql"
trap 'stop_site "$ROOT/run/test"' EXIT
export ECLAIM_SITE=http://127.0.0.1:8081 ECLAIM_SITE_DIR="$ROOT/run/test/site" ECLAIM_INBOX="$ROOT/tests/data/inbox"
start_site "$ROOT/run/test" 8081 eclaim_test "$ECLAIM_INBOX"
dotnet test "$ROOT/tests/Tests.vbproj" -nologo
