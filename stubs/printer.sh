#!/usr/bin/env bash
# Stand-in for a printer: a CUPS queue "PDF" that writes each job as a PDF file (cups-pdf).
# Installs CUPS and cups-pdf where missing, starts cupsd and makes the queue the default.
set -e
if ! command -v cupsd >/dev/null || [ ! -e /usr/lib/cups/backend/cups-pdf ]; then
  apt-get install -y cups printer-driver-cups-pdf
fi
pgrep -x cupsd >/dev/null || { cupsd; sleep 2; }
lpstat -p PDF >/dev/null 2>&1 || lpadmin -p PDF -E -v cups-pdf:/ -m lsb/usr/cups-pdf/CUPS-PDF_opt.ppd
lpoptions -d PDF >/dev/null
