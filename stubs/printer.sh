#!/usr/bin/env bash
# Printer stand-in: Debian's cups with printer-driver-cups-pdf. It installs both, starts cupsd and
# makes a cups-pdf printer named PDF the default, so that Print writes each job as a PDF file
# under ~/PDF/ of the user who prints. Run as root.
set -euo pipefail
export DEBIAN_FRONTEND=noninteractive
command -v cupsd >/dev/null && [ -e /usr/lib/cups/backend/cups-pdf ] || apt-get install -y cups printer-driver-cups-pdf
pgrep -x cupsd >/dev/null || cupsd
for _ in $(seq 50); do lpstat -r 2>/dev/null | grep -q "is running" && break; sleep 0.2; done
lpadmin -p PDF -E -v cups-pdf:/ -P /usr/share/ppd/cups-pdf/CUPS-PDF_opt.ppd
lpadmin -d PDF
