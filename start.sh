#!/usr/bin/env bash
# Starts SolviRa: builds it and the stand-in TMDb service, starts the service, then runs the
# program under Mono from run/, the folder that holds "Movie Contents". Needs a display (Xvfb works).
set -eu
cd "$(dirname "$0")"
dotnet build src/SolviRa.vbproj -nologo -v q
dotnet build stubs/TmdbService/TmdbService.vbproj -nologo -v q
port=${TMDB_SERVICE_PORT:-18080}
mono stubs/TmdbService/bin/Debug/net48/TmdbService.exe "$port" & service=$!
trap 'kill $service' EXIT
for i in $(seq 100); do (echo >/dev/tcp/127.0.0.1/$port) 2>/dev/null && break; sleep 0.2; done
mkdir -p "run/Movie Contents"
cd run
FONTCONFIG_FILE=$PWD/../fonts.conf http_proxy=http://127.0.0.1:$port MONO_IOMAP=all USERNAME=${USERNAME:-${USER:-$(whoami)}} \
  mono ../src/bin/Debug/net48/SolviRa.exe
