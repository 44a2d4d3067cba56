#!/usr/bin/env bash
# Builds, brings the site up as start.sh does, runs the tests against it and stops what it
# started.
set -euo pipefail
REPO=$(cd "$(dirname "$0")" && pwd)
trap '"$REPO/stop.sh"' EXIT
"$REPO/start.sh"
# The tests begin from the seed data, whatever the database holds from earlier use.
PGOPTIONS=--client-min-messages=warning PGPASSWORD=${DB_PASSWORD:-prefs} psql -q -h 127.0.0.1 -U "${DB_USER:-prefs}" -d "${DB_NAME:-prefs}" \
    -v ON_ERROR_STOP=1 -c 'DROP SCHEMA public CASCADE; CREATE SCHEMA public;' -f "$REPO/src/schema.sql"
dotnet test "$REPO/tests/App.Tests/App.Tests.vbproj" -nologo
