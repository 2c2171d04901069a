#!/usr/bin/env bash
# Builds EVRADEX, its stand-ins and tests, starts the SQL Server stand-in on a free loopback port
# with a fresh data folder, runs the tests under Xvfb with Mono and prints "N passed, N failed".
set -u
cd "$(dirname "$0")"
dotnet build stubs/SqlServer/SqlServer.vbproj -nologo -v q || exit 1
dotnet build tests/EVRADEX.Tests/EVRADEX.Tests.vbproj -nologo -v q || exit 1

DATA=$(mktemp -d)
PORT=$(python3 -c 'import socket; s=socket.socket(); s.bind(("127.0.0.1", 0)); print(s.getsockname()[1]); s.close()')
mono stubs/SqlServer/bin/Debug/net48/SqlServer.exe "$PORT" "$DATA/db" src/Database/EVRADEX.sql > "$DATA/sqlserver.log" 2>&1 &
SERVER=$!
trap 'kill $SERVER 2>/dev/null; rm -rf "$DATA"' EXIT
for i in $(seq 1 100); do grep -q "listening" "$DATA/sqlserver.log" && break; sleep 0.2; done

RUNNER=$(dotnet nuget locals global-packages -l | sed 's/^global-packages: //')/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe
export LANG=en_US.UTF-8 EVRADEX_SQL_PORT=$PORT MONO_IOMAP=all HOME="$DATA/home" IBIZQB_OUTBOX="$DATA/qb-outbox" CRYSTAL_SPOOL="$DATA/spool"
mkdir -p "$HOME"
timeout 1500 xvfb-run -a mono "$RUNNER" tests/EVRADEX.Tests/bin/Debug/net48/EVRADEX.Tests.dll \
  -noappdomain -parallel none -noshadow -xml "$DATA/results.xml" "$@"
python3 - "$DATA/results.xml" <<'PY'
import sys, xml.etree.ElementTree as ET
try:
    a = ET.parse(sys.argv[1]).getroot().find("assembly")
    passed, failed = int(a.get("passed")), int(a.get("failed")) + int(a.get("errors", 0))
except Exception:
    passed, failed = 0, 1
print(f"{passed} passed, {failed} failed")
sys.exit(1 if failed or not passed else 0)
PY
