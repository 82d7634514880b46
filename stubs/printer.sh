#!/usr/bin/env bash
# Stand-in for a printer: Debian's CUPS with the cups-pdf driver, which prints each page to a PDF
# file in ~/PDF/. Installs cups and printer-driver-cups-pdf if missing, starts cupsd if it is not
# running, adds a cups-pdf queue named PDF and makes it the default printer.
set -euo pipefail
if ! dpkg -s cups printer-driver-cups-pdf >/dev/null 2>&1; then
  apt-get update -qq
  DEBIAN_FRONTEND=noninteractive apt-get install -y -qq cups printer-driver-cups-pdf >/dev/null
fi
pgrep -x cupsd >/dev/null || cupsd
for _ in $(seq 100); do lpstat -r 2>/dev/null | grep -qx "scheduler is running" && break; sleep 0.2; done
lpstat -p PDF >/dev/null 2>&1 || lpadmin -p PDF -v cups-pdf:/ -E -P /usr/share/ppd/cups-pdf/CUPS-PDF_opt.ppd
lpadmin -d PDF
