#!/usr/bin/env bash
# Builds every part in RIAA.sln, starts the server (009_ObreBex/run-server.sh: the web services on
# 127.0.0.1:8080, the SQL Server stand-in on 127.0.0.1,1433 with a new sample database, and the
# outside-service stand-ins: ADMS on 8090, error log on 8091), runs the xunit tests under Mono and
# Xvfb, and stops them all.
set -euo pipefail
cd "$(dirname "$0")"
export MONO_IOMAP=all
# As the README's start: US formats ("$" amounts) and the forms' font (the client's fonts.conf).
export LANG=en_US.UTF-8 FONTCONFIG_FILE="$PWD/021_DrateRexBLAlvaLia/src/bin/Debug/fonts.conf"
dotnet build RIAA.sln -nologo -clp:ErrorsOnly
rm -rf testresults
mkdir -p testresults
009_ObreBex/run-server.sh --port 8080 --db-port 1433 --site "$PWD/testresults/site" > testresults/server.log 2>&1 &
server=$!
trap 'kill $server 2>/dev/null || true; wait 2>/dev/null || true' EXIT
until grep -q READY testresults/server.log; do
    kill -0 $server 2>/dev/null || { cat testresults/server.log; exit 1; }
    sleep 1
done
# The runner runs beside the tests with their config as its own and no AppDomain of its own: under
# Mono, System.Web's configuration (started by the first SOAP client) reads the process's config
# file, not the config of a test AppDomain. The tests run one at a time: they share the client's
# files beside the exe and the server's data.
runner="${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3/tools/net48"
cp "$runner"/xunit.console.exe "$runner"/xunit.runner.*.dll tests/bin/Debug/
cp tests/bin/Debug/RIAA.Tests.dll.config tests/bin/Debug/xunit.console.exe.config
# The run is judged by the runner's results file, which it writes once every test has run: while
# the runner process shuts down after that, Mono may abort its timer thread mid-sort, print the
# trace and exit 1. A failed test gives 1 too (and shows in the file); a runner stopped early
# leaves no file (or, cancelled, a partial one with another status).
status=0
(cd tests/bin/Debug && xvfb-run -a mono xunit.console.exe RIAA.Tests.dll -noshadow -noappdomain -parallel none -xml ../../../testresults/results.xml) || status=$?
python3 - $status <<'PY'
import sys, xml.etree.ElementTree as ET
try:
    a = ET.parse('testresults/results.xml').getroot().find('assembly')
    total, failed, errors = (int(a.get(k)) for k in ('total', 'failed', 'errors'))
except (OSError, ET.ParseError, AttributeError, TypeError) as e:
    sys.exit(f"no complete results (runner exit status {sys.argv[1]}): {e}")
print(f"{a.get('passed')} passed, {failed} failed, {a.get('skipped')} skipped")
sys.exit(0 if sys.argv[1] in ('0', '1') and total > 0 and failed == errors == 0 else 1)
PY
