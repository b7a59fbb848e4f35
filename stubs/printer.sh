#!/usr/bin/env bash
# Stand-in for the printer (a device): Debian's CUPS with the CUPS-PDF virtual printer.
# Installs them, starts cupsd and makes the queue "PDF" the default printer.
# Each printed job lands as a PDF in $HOME/PDF (for root: /root/PDF/*-job_N.pdf).
set -euo pipefail
if ! command -v cupsd >/dev/null || [ ! -e /usr/lib/cups/backend/cups-pdf ]; then
  apt-get update
  DEBIAN_FRONTEND=noninteractive apt-get install -y cups printer-driver-cups-pdf poppler-utils
fi
pgrep -x cupsd >/dev/null || /usr/sbin/cupsd
for i in $(seq 1 20); do lpstat -r >/dev/null 2>&1 && break; sleep 0.5; done
lpadmin -p PDF -v cups-pdf:/ -m lsb/usr/cups-pdf/CUPS-PDF_opt.ppd -E
lpadmin -d PDF
