#!/usr/bin/env bash
# Starts jalviTo under Mono with the stand-ins it needs: SQL Server, CFDI stamping, mail and phone
# top-ups, on 127.0.0.1 at the ports app.config names. Build first: dotnet build jalviTo.sln
# The stand-ins keep their data in $JALVITO_DATA (default ./data).
set -eu
cd "$(dirname "$0")"
data=${JALVITO_DATA:-$PWD/data}
mkdir -p "$data"
dotnet stubs/SqlServer/bin/Debug/net10.0/SqlServerStandIn.dll 14330 "$data/sql" "$PWD/003_jalviTo/db" &
dotnet stubs/Timbrado/bin/Debug/net10.0/TimbradoStandIn.dll 8085 "$data/timbrado" &
dotnet stubs/Smtp/bin/Debug/net10.0/SmtpStandIn.dll 2525 "$data/correo" &
dotnet stubs/Recargas/bin/Debug/net10.0/RecargasStandIn.dll 8087 "$data/recargas" &
trap 'kill $(jobs -p) 2>/dev/null' EXIT
sleep 3
cd 003_jalviTo/src/bin/Debug
export MONO_IOMAP=all
if [ -n "${DISPLAY:-}" ]; then mono jalviTo.exe; else xvfb-run -a mono jalviTo.exe; fi
