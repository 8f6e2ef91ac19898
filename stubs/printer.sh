#!/usr/bin/env bash
# Stand-in for a printer: a CUPS queue named PDF (Debian's cups and printer-driver-cups-pdf) set as
# the default, so that the report preview has a printer and Print writes a PDF to $HOME/PDF.
set -eu
pgrep -x cupsd >/dev/null || cupsd
for i in $(seq 1 20); do lpstat -r >/dev/null 2>&1 && break; sleep 0.5; done
lpadmin -p PDF -v cups-pdf:/ -E -m lsb/usr/cups-pdf/CUPS-PDF_opt.ppd
lpadmin -d PDF
