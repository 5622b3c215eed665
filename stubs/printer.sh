#!/bin/sh
# Stand-in for the printer, a device: Debian's CUPS with the CUPS-PDF virtual printer. Installs
# them if missing, starts cupsd when it is not running, and adds the queue PDF as the default
# printer. A printed page lands as a PDF in CUPS-PDF's output folder (~/PDF by default).
set -e
if ! command -v cupsd >/dev/null || [ ! -e /usr/lib/cups/backend/cups-pdf ]; then
    apt-get install -y cups printer-driver-cups-pdf
fi
pgrep -x cupsd >/dev/null || cupsd
for i in $(seq 30); do lpstat -r >/dev/null 2>&1 && break; sleep 1; done
lpstat -v PDF >/dev/null 2>&1 || lpadmin -p PDF -E -v cups-pdf:/ -m lsb/usr/cups-pdf/CUPS-PDF_opt.ppd
lpadmin -d PDF
