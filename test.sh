#!/usr/bin/env bash
# Builds every part in RIAA.sln, then runs the xunit tests under Mono (and Xvfb for the forms).
set -euo pipefail
cd "$(dirname "$0")"
export MONO_IOMAP=all
dotnet build RIAA.sln -nologo -clp:ErrorsOnly
runner="${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe"
mkdir -p testresults
status=0
(cd tests/bin/Debug && xvfb-run -a mono "$runner" RIAA.Tests.dll -noshadow -xml ../../../testresults/results.xml) || status=$?
python3 - <<'PY'
import xml.etree.ElementTree as ET
a = ET.parse('testresults/results.xml').getroot().find('assembly')
print(f"{a.get('passed')} passed, {a.get('failed')} failed, {a.get('skipped')} skipped")
PY
exit $status
