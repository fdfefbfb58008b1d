#!/usr/bin/env bash
# Stand-in for a printer: a virtual CUPS-PDF printer as the default printer, so that Mono's printing
# has a printer to print on. Each print job lands as a PDF in $HOME/PDF of the user who printed
# (/root/PDF for root). Installs what is missing (as root), starts cupsd, adds the queue PDF.
set -euo pipefail
if ! command -v cupsd >/dev/null || [ ! -e /usr/lib/cups/backend/cups-pdf ]; then
  apt-get update
  DEBIAN_FRONTEND=noninteractive apt-get install -y cups printer-driver-cups-pdf
fi
pgrep -x cupsd >/dev/null || cupsd
for _ in $(seq 50); do lpstat -r >/dev/null 2>&1 && break; sleep 0.2; done
lpadmin -p PDF -v cups-pdf:/ -m lsb/usr/cups-pdf/CUPS-PDF_noopt.ppd -E
lpadmin -d PDF
