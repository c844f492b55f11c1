#!/bin/bash
# Construit la solution et passe les tests xunit sous Mono et Xvfb.
set -euo pipefail
cd "$(dirname "$0")"
export MONO_IOMAP=all
dotnet build PontPROSPER.sln -nologo -v q
PKG=$(dotnet nuget locals global-packages -l | sed 's/^global-packages: //')
RES=tests/PontPROSPER.Tests/bin/resultats.xml
rc=0
xvfb-run -a mono "$PKG/xunit.runner.console/2.9.3/tools/net472/xunit.console.exe" \
    tests/PontPROSPER.Tests/bin/Debug/net48/PontPROSPER.Tests.dll -noshadow -xml "$RES" || rc=$?
python3 -c "import sys,xml.etree.ElementTree as E;a=E.parse(sys.argv[1]).getroot().find('assembly');print('%s passed, %s failed, %s skipped'%(a.get('passed'),int(a.get('failed'))+int(a.get('errors')),a.get('skipped')))" "$RES"
exit $rc
