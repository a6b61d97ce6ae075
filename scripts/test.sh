#!/usr/bin/env bash
# Builds the program and its tests, starts the services they need (scripts/services.sh) and runs
# the xunit tests under Mono and Xvfb. Prints "N passed, N failed, N skipped" at the end.
set -uo pipefail
cd "$(dirname "$0")/.."
# The tests get their own database, made anew from db/, apart from the one the program works on.
export RENVALIO_FRESH=1 SQLSERVER_PORT=${SQLSERVER_PORT:-14330} MARIADB_PORT=${MARIADB_PORT:-33060} RENVALIO_DATA=${RENVALIO_DATA:-/tmp/renvalio-test}
bash scripts/services.sh || exit 1
bash scripts/cert.sh || exit 1
bash scripts/printer.sh || exit 1
dotnet build tests/Tests.vbproj -v q -nologo -clp:ErrorsOnly || exit 1
dotnet build stubs/AcroRd32/AcroRd32.vbproj -v q -nologo -clp:ErrorsOnly -o tests/bin/Debug || exit 1
# The runner sits beside the tests and runs them in its own process (-appdomains denied): Mono can hang
# while it unloads the tests' AppDomain. That process reads the tests' .config as its own.
runner="$(dotnet nuget locals global-packages -l | sed 's/^global-packages: //')/xunit.runner.console/2.9.3/tools/net48"
export MONO_IOMAP=all
cd tests/bin/Debug
cp "$runner"/xunit.console.exe "$runner"/xunit.runner.*.dll . && cp Renvalio.Tests.dll.config xunit.console.exe.config || exit 1
mkdir -p "C:/XML/firmados" && ln -sfn XML C:/xml && ln -sfn C: c:
xvfb-run -a mono xunit.console.exe Renvalio.Tests.dll -noshadow -parallel none -appdomains denied 2>&1 | tee xunit.out
rc=${PIPESTATUS[0]}
sed -n 's/.*Total: \([0-9]*\), Errors: \([0-9]*\), Failed: \([0-9]*\), Skipped: \([0-9]*\).*/\1 \2 \3 \4/p' xunit.out | tail -1 |
  { read -r total errors failed skipped || exit 1; echo "$((total - failed - skipped)) passed, $((failed + errors)) failed, $skipped skipped"; }
exit "$rc"
