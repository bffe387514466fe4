#!/usr/bin/env bash
# Printer stand-in: starts CUPS (cupsd) if it is not running and makes a CUPS-PDF printer "PDF"
# the default, so a printed page lands as a PDF in ~/PDF. Installs nothing: it needs Debian's
# cups and printer-driver-cups-pdf.
set -euo pipefail
if ! lpstat -r | grep -q "is running"; then
  cupsd
  for i in $(seq 50); do lpstat -r | grep -q "is running" && break; sleep 0.2; done
fi
lpstat -p PDF >/dev/null 2>&1 || lpadmin -p PDF -v cups-pdf:/ -E -m lsb/usr/cups-pdf/CUPS-PDF_noopt.ppd
lpoptions -d PDF >/dev/null
