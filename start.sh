#!/usr/bin/env bash
# Builds and starts zalreVan (under Xvfb when there is no display).
set -eu
cd "$(dirname "$0")"
dotnet build src/zalreVan.vbproj -nologo -v q
export MONO_IOMAP=all
if [ -n "${DISPLAY:-}" ]; then mono src/bin/Debug/net48/zalreVan.exe; else xvfb-run -a mono src/bin/Debug/net48/zalreVan.exe; fi
