#!/usr/bin/env bash
# Setup, build, server, sample data from tests/data/, the tests over HTTP, then the server stopped.
set -euo pipefail
top=$(cd "$(dirname "$0")/.." && pwd)
bash "$top/tools/setup.sh"
bash "$top/tools/serve.sh"
trap 'bash "$top/tools/serve.sh" stop' EXIT
PGOPTIONS=--client-min-messages=warning PGPASSWORD=kokuho psql -h localhost -U kokuho -d kokuho -q -v ON_ERROR_STOP=1 -f "$top/tests/data/sample.sql"
dotnet test "$top/tests/BELVETRO.Tests.vbproj" -nologo
