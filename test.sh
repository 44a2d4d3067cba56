#!/usr/bin/env bash
# Builds, brings the site up as start.sh does, runs the tests against it and stops what it
# started.
set -euo pipefail
REPO=$(cd "$(dirname "$0")" && pwd)
trap '"$REPO/stop.sh"' EXIT
"$REPO/start.sh"
dotnet test "$REPO/tests/App.Tests/App.Tests.vbproj" -nologo
