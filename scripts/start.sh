#!/usr/bin/env bash
# Starts MariaDB and the stand-ins (scripts/services.sh), then the program under Mono: on the
# desktop when DISPLAY is set, else under Xvfb. The program runs in run/, where C:/XML stands for
# the C:\XML\ folder that it writes its XML files to.
set -euo pipefail
cd "$(dirname "$0")/.."
bash scripts/services.sh
bash scripts/cert.sh
bash scripts/printer.sh
dotnet build src/App.vbproj -v q -nologo -clp:ErrorsOnly
mkdir -p run/C:/XML/firmados
# frmEmisionDcto opens its PDF with AcroRd32.exe from the working folder: the stand-in (stubs/AcroRd32).
dotnet build stubs/AcroRd32/AcroRd32.vbproj -v q -nologo -clp:ErrorsOnly -o run
ln -sfn C: run/c: && ln -sfn XML run/C:/xml
cd run
export MONO_IOMAP=all
if [ -n "${DISPLAY:-}" ]; then
  exec mono ../src/bin/Debug/Renvalio.exe
else
  exec xvfb-run -a -s "-screen 0 1280x1024x24" mono ../src/bin/Debug/Renvalio.exe
fi
