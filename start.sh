#!/usr/bin/env bash
# Builds zalreVan and the SQL Server stand-in, starts the stand-in on jalvitia.sqlite in this folder,
# then the program (under Xvfb when there is no display), and stops the stand-in when the program ends.
set -eu
cd "$(dirname "$0")"
dotnet build stubs/SqlServer/SqlServer.vbproj -nologo -v q
dotnet build src/zalreVan.vbproj -nologo -v q
dotnet stubs/SqlServer/bin/Debug/net10.0/SqlServer.dll jalvitia.sqlite 1433 &
server=$!
trap 'kill $server' EXIT
sleep 2
export MONO_IOMAP=all
if [ -n "${DISPLAY:-}" ]; then mono src/bin/Debug/net48/zalreVan.exe; else xvfb-run -a mono src/bin/Debug/net48/zalreVan.exe; fi
