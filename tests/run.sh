#!/usr/bin/env bash
# Builds SolviRa, its stand-ins and the tests, starts what the tests need (a display and the
# stand-in TMDb service), runs the tests under Mono and stops what it started.
set -eu -o pipefail
cd "$(dirname "$0")/.."
dotnet build stubs/TmdbService/TmdbService.vbproj -nologo -v q
dotnet build tests/SolviRa.Tests.vbproj -nologo -v q
port=${TMDB_SERVICE_PORT:-18080}
pids=()
trap 'kill "${pids[@]}" 2>/dev/null || true' EXIT INT TERM
if [ -z "${DISPLAY:-}" ]; then
  Xvfb :97 -screen 0 1600x1000x24 >/dev/null 2>&1 & pids+=($!)
  export DISPLAY=:97
fi
mono stubs/TmdbService/bin/Debug/net48/TmdbService.exe "$port" >/dev/null 2>&1 & pids+=($!)
for i in $(seq 100); do (echo >/dev/tcp/127.0.0.1/$port) 2>/dev/null && break; sleep 0.2; done
export FONTCONFIG_FILE=$PWD/fonts.conf http_proxy=http://127.0.0.1:$port MONO_IOMAP=all USERNAME=${USERNAME:-${USER:-tester}}
runner=$(ls ~/.nuget/packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe)
status=0
timeout 1500 mono "$runner" tests/bin/Debug/net48/SolviRa.Tests.dll -noshadow -appdomains denied -parallel none "$@" 2>&1 | tee /tmp/solvira-tests.log || status=$?
# The runner's summary as the plain closing line: N passed, N failed.
grep -o 'Total: [0-9]*, Errors: [0-9]*, Failed: [0-9]*' /tmp/solvira-tests.log | tail -1 |
  awk -F'[:,] *' '{ print $2 - $4 - $6 " passed, " $4 + $6 " failed" }'
exit $status
