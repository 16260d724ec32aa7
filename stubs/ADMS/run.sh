#!/usr/bin/env bash
# Starts the stand-in for the outside ADMS claims-processing service: lays out its site
# (bin/ADMS.dll, ADMSDataService/Claims/RIAA/default.asmx, Web.config, App_Data/seed.xml) and
# serves it on 127.0.0.1 in the foreground, with xsp4's options, through stubs/XspHost (Debian's
# xsp4 does not start on Mono 6.8; see stubs/XspHost/Program.cs).
# Usage: stubs/ADMS/run.sh <port> [site-dir]   (build first: dotnet build stubs/ADMS/ADMS.csproj)
# Service URL: http://127.0.0.1:<port>/ADMSDataService/Claims/RIAA/default.asmx
# Data: <site-dir>/App_Data/adms.xml, written on every change; each start begins again from seed.xml.
set -euo pipefail
here="$(cd "$(dirname "$0")" && pwd)"
port="${1:?usage: run.sh <port> [site-dir]}"
site="${2:-$here/site}"
dll="$here/bin/Debug/ADMS.dll"
host="$here/../XspHost/bin/Debug/XspHost.exe"
[ -f "$dll" ] || { echo "missing $dll: build stubs/ADMS/ADMS.csproj first" >&2; exit 1; }
[ -f "$host" ] || { echo "missing $host: build stubs/XspHost/XspHost.csproj first" >&2; exit 1; }
mkdir -p "$site/bin" "$site/ADMSDataService/Claims/RIAA" "$site/App_Data"
cp "$dll" "$site/bin/"
cp "$here/default.asmx" "$site/ADMSDataService/Claims/RIAA/"
cp "$here/Web.config" "$site/"
cp "$here/seed.xml" "$site/App_Data/"
rm -f "$site/App_Data/adms.xml"
exec mono "$host" --address 127.0.0.1 --port "$port" --root "$site" --nonstop
