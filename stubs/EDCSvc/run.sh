#!/usr/bin/env bash
# Starts the stand-in for the outside error-log service EDCSvc: lays out its site (bin/EDCSvc.dll,
# errorlog/EDCSvc.asmx, Web.config) and serves it on 127.0.0.1 in the foreground, with xsp4's options,
# through stubs/XspHost (Debian's xsp4 does not start on Mono 6.8; see stubs/XspHost/Program.cs).
# Usage: stubs/EDCSvc/run.sh <port> [site-dir]   (build first: dotnet build stubs/EDCSvc/EDCSvc.csproj)
# Service URL: http://127.0.0.1:<port>/errorlog/EDCSvc.asmx ; log: <site-dir>/App_Data/EDCErrors.log
set -euo pipefail
here="$(cd "$(dirname "$0")" && pwd)"
port="${1:?usage: run.sh <port> [site-dir]}"
site="${2:-$here/site}"
dll="$here/bin/Debug/EDCSvc.dll"
[ -f "$dll" ] || { echo "missing $dll: build stubs/EDCSvc/EDCSvc.csproj first" >&2; exit 1; }
mkdir -p "$site/bin" "$site/errorlog" "$site/App_Data"
cp "$dll" "$site/bin/"
cp "$here/EDCSvc.asmx" "$site/errorlog/"
cp "$here/Web.config" "$site/"
host="$here/../XspHost/bin/Debug/XspHost.exe"
[ -f "$host" ] || { echo "missing $host: build stubs/XspHost/XspHost.csproj first" >&2; exit 1; }
exec mono "$host" --address 127.0.0.1 --port "$port" --root "$site" --nonstop
