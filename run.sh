#!/usr/bin/env bash
# Starts a program of Security: ./run.sh db | web | build | test
set -euo pipefail
cd "$(dirname "$0")"
export MONO_IOMAP=all DOTNET_CLI_TELEMETRY_OPTOUT=1 DOTNET_NOLOGO=1
LOGS=${LOGS:-/tmp/security-logs}; mkdir -p "$LOGS"

up() { (exec 3<>"/dev/tcp/127.0.0.1/$1") 2>/dev/null; }
wait_port() { for _ in $(seq 1 ${2:-120}); do up "$1" && return 0; sleep 0.5; done; echo "port $1 did not open" >&2; return 1; }

build() {
  dotnet build Security.slnx -c Release -v q -nologo
  mkdir -p web/bin
  cp -u web/src/bin/Release/*.dll [0-9][0-9][0-9]_*/src/bin/Release/*.dll stubs/WebHost/bin/Release/WebHost.exe web/bin/ 2>/dev/null || true
}

db() {
  up 1433 && return 0
  if ! pg_lsclusters -h 2>/dev/null | grep -q online; then pg_ctlcluster 15 main start; fi
  dotnet build stubs/SqlServer/SqlServer.csproj -c Release -v q -nologo
  nohup dotnet stubs/SqlServer/bin/Release/SqlServer.dll --create-from database/schema.sql >"$LOGS/db.log" 2>&1 &
  wait_port 1433
}

case "${1:-}" in
  db) db ;;
  build) build ;;
  web) db; build; exec mono stubs/WebHost/bin/Release/WebHost.exe --root web --port 8080 --user "${WEBHOST_USER:-SECURITY\\admin}" ;;
  test) build; dotnet test tests/WebSite.Tests/WebSite.Tests.vbproj -nologo ;;
  *) echo "usage: ./run.sh db|web|build|test" >&2; exit 2 ;;
esac
