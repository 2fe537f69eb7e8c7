#!/usr/bin/env bash
# Installs what is missing (Mono, Xvfb, a Tamil font; PostgreSQL through the stand-in's script), starts
# PostgreSQL and the SQL Server stand-in, builds VelvoVex and runs it under Mono.
# With --prepare it stops after the build (the tests use that).
set -euo pipefail
cd "$(dirname "$0")"
need=""
command -v mono >/dev/null || need="$need mono-complete"
command -v xvfb-run >/dev/null || need="$need xvfb xauth"
[ -d /usr/share/fonts/truetype/lohit-tamil ] || need="$need fonts-lohit-taml"
if [ -n "$need" ]; then
  apt-get update -qq
  DEBIAN_FRONTEND=noninteractive apt-get install -y -qq $need >/dev/null
fi
bash stubs/SqlServer/start.sh
dotnet build src/VelvoVex.vbproj -nologo -v q
[ "${1:-}" = "--prepare" ] && exit 0
export MONO_IOMAP=all
cd src/bin/Debug/net48
if [ -n "${DISPLAY:-}" ]; then exec mono VelvoVex.exe; else exec xvfb-run -a mono VelvoVex.exe; fi
