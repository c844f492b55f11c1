#!/bin/bash
# Construit la solution, démarre le remplaçant de SQL Server (stubs/SqlServer, port SQLSERVER_PORT ou 1433, catalogues
# dans un dossier temporaire) et passe les tests xunit sous Mono et Xvfb.
set -euo pipefail
cd "$(dirname "$0")"
export MONO_IOMAP=all
dotnet build PontPROSPER.sln -nologo -v q
PKG=$(dotnet nuget locals global-packages -l | sed 's/^global-packages: //')
RES=tests/PontPROSPER.Tests/bin/resultats.xml
SQLDATA=$(mktemp -d)
PORT=${SQLSERVER_PORT:-1433}
mono stubs/SqlServer/bin/Debug/net48/SqlServer.exe --data "$SQLDATA" --port "$PORT" >"$SQLDATA/serveur.log" 2>&1 &
SQLPID=$!
trap 'kill $SQLPID 2>/dev/null || true; rm -rf "$SQLDATA"' EXIT
for i in $(seq 100); do (exec 3<>/dev/tcp/127.0.0.1/$PORT) 2>/dev/null && break; sleep 0.1; done
rc=0
xvfb-run -a mono "$PKG/xunit.runner.console/2.9.3/tools/net472/xunit.console.exe" \
    tests/PontPROSPER.Tests/bin/Debug/net48/PontPROSPER.Tests.dll -noshadow -xml "$RES" || rc=$?
python3 -c "import sys,xml.etree.ElementTree as E;a=E.parse(sys.argv[1]).getroot().find('assembly');print('%s passed, %s failed, %s skipped'%(a.get('passed'),int(a.get('failed'))+int(a.get('errors')),a.get('skipped')))" "$RES"
exit $rc
