#!/usr/bin/env bash
# The printer the program prints to: CUPS with its PDF driver (cups-pdf) as the default printer
# "PDF", so that a print writes its page to a PDF in ~/PDF. Starts cupsd when it is not running;
# re-running leaves a running cupsd and the printer as they are.
set -euo pipefail
lpstat -r 2>/dev/null | grep -q "scheduler is running" || cupsd
lpstat -p PDF >/dev/null 2>&1 || lpadmin -p PDF -v cups-pdf:/ -E -P /usr/share/ppd/cups-pdf/CUPS-PDF_opt.ppd
lpadmin -d PDF
