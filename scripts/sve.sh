#!/usr/bin/env bash
# Builds and starts the SVE stand-in (stubs/Sve) in the background on 127.0.0.1:8089 and waits
# until it answers; does nothing when it already answers. `sve.sh stop` stops the one it started.
# Its log is run/sve.log, its process id run/sve.pid.
set -euo pipefail
cd "$(dirname "$0")/.."
mkdir -p run
url=http://127.0.0.1:8089/
if [ "${1:-}" = stop ]; then
  if [ -f run/sve.pid ]; then kill "$(cat run/sve.pid)" 2>/dev/null || true; rm -f run/sve.pid; fi
  exit 0
fi
curl -s -o /dev/null "$url" && exit 0
dotnet build stubs/Sve/Sve.vbproj -v q -nologo -o stubs/Sve/bin/out >run/sve-build.log || { cat run/sve-build.log >&2; exit 1; }
nohup dotnet stubs/Sve/bin/out/Sve.dll "$url" >run/sve.log 2>&1 &
echo $! >run/sve.pid
for _ in $(seq 60); do
  curl -s -o /dev/null "$url" && exit 0
  kill -0 "$(cat run/sve.pid)" 2>/dev/null || break
  sleep 0.5
done
echo "SVE stand-in did not start; see run/sve.log" >&2
exit 1
