#!/bin/sh
# Starts the RIAA server on this machine: the SQL Server stand-in (stubs/SqlServer) with the
# database of 009_ObreBex/db, the web services of 009 ObreBex under the xsp4 stand-in
# (stubs/XspHost, xsp4's options; Debian's xsp4 4.2 does not start on Mono 6.8) at
# http://127.0.0.1:PORT/RIAAWService/, and the stand-ins of the outside services it and the client
# call: ADMS claims (stubs/ADMS) and the error log (stubs/EDCSvc). It lays out the site (Web.config,
# Global.asax, RIAAWService/*.asmx, bin/ from the build output, AppFiles/ with the client update
# files), prints the URLs and a line "READY", and runs until it gets SIGINT/SIGTERM, which stops
# them all. The database file (SITE/riaa.db) is made from the schema and sample data on the first
# start and kept by later ones, with the stored documents (SITE/documents); delete both to begin again.
#
# usage: 009_ObreBex/run-server.sh [--port 8080] [--db-port 1433] [--adms-port 8090] [--edc-port 8091]
#                                  [--appfiles DIR] [--site DIR] [--build]
#   --appfiles DIR  client files DLL.asmx offers as updates (default: none)
#   --site DIR      where to lay out the site and the database file (default: 009_ObreBex/site)
#   --build         build 009 and the stand-ins first (otherwise only when missing)
set -e
HERE=$(cd "$(dirname "$0")" && pwd)
ROOT=$(dirname "$HERE")
PORT=8080; DB_PORT=1433; ADMS_PORT=8090; EDC_PORT=8091; APPFILES=; BUILD=; SITE="$HERE/site"
while [ $# -gt 0 ]; do
    case "$1" in
        --port) PORT=$2; shift 2 ;;
        --db-port) DB_PORT=$2; shift 2 ;;
        --adms-port) ADMS_PORT=$2; shift 2 ;;
        --edc-port) EDC_PORT=$2; shift 2 ;;
        --appfiles) APPFILES=$2; shift 2 ;;
        --site) SITE=$2; shift 2 ;;
        --build) BUILD=1; shift ;;
        *) echo "unknown option $1" >&2; exit 2 ;;
    esac
done

build() {   # project, output file
    if [ -n "$BUILD" ] || [ ! -f "$ROOT/$2" ]; then
        flock /tmp/riaa-build.lock dotnet build "$ROOT/$1" --no-restore -p:BuildProjectReferences=false -clp:ErrorsOnly >&2
    fi
}
build 009_ObreBex/src/ObreBex.vbproj 009_ObreBex/src/bin/Debug/ObreBex.dll
build stubs/XspHost/XspHost.csproj stubs/XspHost/bin/Debug/XspHost.exe
build stubs/SqlServer/SqlServer.csproj stubs/SqlServer/bin/Debug/SqlServer.exe
build stubs/ADMS/ADMS.csproj stubs/ADMS/bin/Debug/ADMS.dll
build stubs/EDCSvc/EDCSvc.csproj stubs/EDCSvc/bin/Debug/EDCSvc.dll

# The site: web/ + the built assemblies + the update files; ports put into Web.config and data.
mkdir -p "$SITE"
find "$SITE" -mindepth 1 -maxdepth 1 ! -name 'riaa.db*' ! -name documents -exec rm -rf {} +
mkdir -p "$SITE/bin" "$SITE/log" "$SITE/reports" "$SITE/documents"
cp -r "$HERE"/web/* "$SITE/"
cp "$HERE"/src/bin/Debug/*.dll "$SITE/bin/"
sed -i "s|value=\"127.0.0.1,[0-9]*\"|value=\"127.0.0.1,$DB_PORT\"|" "$SITE/Web.config"
python3 "$HERE/pack-appfiles.py" "$SITE/AppFiles" $APPFILES >&2
sed -e "s|127.0.0.1:8080/|127.0.0.1:$PORT/|g" -e "s|127.0.0.1:8090/|127.0.0.1:$ADMS_PORT/|g" \
    "$HERE/db/data.sql" > "$SITE/data.sql"

# Database password: the one RIAAPwd in Web.config decrypts to.
mono "$ROOT/stubs/SqlServer/bin/Debug/SqlServer.exe" --port "$DB_PORT" \
    --schema "$HERE/db/schema.sql" --data "$SITE/data.sql" --procs "$HERE/db/procs" \
    --db "$SITE/riaa.db" --user riaa --password riaa-db-secret &
DB_PID=$!
mono "$ROOT/stubs/XspHost/bin/Debug/XspHost.exe" --port "$PORT" --address 127.0.0.1 \
    --root "$SITE" --nonstop &
WEB_PID=$!
"$ROOT/stubs/ADMS/run.sh" "$ADMS_PORT" "$SITE/adms" > "$SITE/log/adms.log" 2>&1 &
ADMS_PID=$!
"$ROOT/stubs/EDCSvc/run.sh" "$EDC_PORT" "$SITE/edcsvc" > "$SITE/log/edcsvc.log" 2>&1 &
EDC_PID=$!
trap 'kill $WEB_PID $DB_PID $ADMS_PID $EDC_PID 2>/dev/null; wait 2>/dev/null; exit 0' INT TERM

# Ready when the Ping service answers (the first request also starts the application).
i=0
until curl -sf -o /dev/null "http://127.0.0.1:$PORT/RIAAWService/Ping.asmx?wsdl"; do
    i=$((i + 1))
    if [ $i -gt 120 ] || ! kill -0 $WEB_PID 2>/dev/null || ! kill -0 $DB_PID 2>/dev/null; then
        echo "the server did not start" >&2; kill $WEB_PID $DB_PID $ADMS_PID $EDC_PID 2>/dev/null; exit 1
    fi
    sleep 1
done
echo "SQL Server stand-in: 127.0.0.1,$DB_PORT (pid $DB_PID)"
echo "SupportData: http://127.0.0.1:$PORT/RIAAWService/SupportData.asmx"
echo "Ping:        http://127.0.0.1:$PORT/RIAAWService/Ping.asmx"
echo "DLL:         http://127.0.0.1:$PORT/RIAAWService/DLL.asmx (pid $WEB_PID)"
echo "ADMS claims: http://127.0.0.1:$ADMS_PORT/ADMSDataService/Claims/RIAA/default.asmx (pid $ADMS_PID)"
echo "Error log:   http://127.0.0.1:$EDC_PORT/errorlog/EDCSvc.asmx (pid $EDC_PID; $SITE/edcsvc/App_Data/EDCErrors.log)"
echo "READY"
wait $WEB_PID $DB_PID
