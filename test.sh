#!/usr/bin/env bash
# Builds both programs, the stand-ins and the tests into bin/, then runs every test under Mono and Xvfb.
set -uo pipefail
cd "$(dirname "$0")"
dotnet build BRIMETIA.slnx -nologo -v q || exit 1
cp "$(dotnet nuget locals global-packages -l | sed 's/^global-packages: //')"/xunit.runner.console/2.9.3/tools/net48/* bin/
cd bin && rm -f tests.xml
LANG=es_VE.UTF-8 MONO_IOMAP=all PATH="$PWD/stubs-path:$PATH" xvfb-run -a -s "-screen 0 1280x1024x24" \
  mono xunit.console.exe BRIMETIA.Tests.exe -noshadow -xml tests.xml
rc=$?
python3 - <<'PY'
import xml.etree.ElementTree as ET
a = ET.parse("tests.xml").getroot().find("assembly")
print(f"{int(a.get('passed'))} passed, {int(a.get('failed')) + int(a.get('errors', 0))} failed")
PY
exit $rc
