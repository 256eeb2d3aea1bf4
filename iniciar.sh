#!/usr/bin/env bash
# Starts IES as the accounting program does, against the SQL Server stand-in (stubs/SqlServer) on loopback,
# filled with src/sql/IESDA.sql and the example declaration; stops the stand-in when IES ends.
#   bash iniciar.sh [year code, default EX2019] [port, default 14330]
set -euo pipefail
cd "$(dirname "$0")"
cod=${1:-EX2019} porta=${2:-14330}
dotnet build -nologo -v q src/IES.vbproj >/dev/null
dotnet build -nologo -v q stubs/SqlServer/SqlServer.vbproj >/dev/null
log=$(mktemp)
mono stubs/SqlServer/bin/Debug/net48/SqlServer.exe "$porta" ies segredo src/sql/IESDA.sql stubs/SqlServer/exemplo.sql >"$log" 2>&1 &
servidor=$!
trap 'kill $servidor 2>/dev/null; rm -f "$log"' EXIT
until grep -q listening "$log"; do kill -0 $servidor 2>/dev/null || { cat "$log"; exit 1; }; sleep 0.2; done
# Mono maps the program's backslash paths (MONO_IOMAP) and, with this LC_CTYPE, uses code page 1252 as
# Windows does for Encoding.Default.
export MONO_IOMAP=all LC_CTYPE=pt_PT.ISO-8859-1
ies=(mono src/bin/Debug/net48/IES.exe v10.XML.CTB "127.0.0.1,$porta" IES ies XXXXsegredo 15 "$cod")
if [ -n "${DISPLAY:-}" ]; then "${ies[@]}"; else xvfb-run -a "${ies[@]}"; fi
