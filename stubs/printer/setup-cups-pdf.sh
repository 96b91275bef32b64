#!/usr/bin/env bash
# STAND-IN for a printer: Debian's CUPS with the CUPS-PDF printer, for the report's print and
# print preview (podaciDizalo_Form: File > Ispis / Pregled ispisa). Under Mono the printer list
# comes from CUPS; with no printer the program stops at its "no printer installed" message.
# This script installs cups and printer-driver-cups-pdf if they are missing, starts cupsd if it
# is not running, adds the queue PDF (CUPS-PDF, A4 paper) and makes it the default printer.
# Run it as root; it can be run again. A printed report lands as a PDF in ~/PDF of the user
# who printed (/root/PDF for root); see /etc/cups/cups-pdf.conf ("Out").
set -euo pipefail

if ! command -v cupsd >/dev/null || [ ! -e /usr/lib/cups/backend/cups-pdf ]; then
  apt-get update
  DEBIAN_FRONTEND=noninteractive apt-get install -y --no-install-recommends cups printer-driver-cups-pdf
fi

running() { [ "$(LC_ALL=C lpstat -r 2>/dev/null)" = "scheduler is running" ]; }
if ! running; then
  cupsd
  for _ in $(seq 50); do
    running && break
    sleep 0.1
  done
fi

if ! lpstat -p PDF >/dev/null 2>&1; then
  lpadmin -p PDF -E -v cups-pdf:/ -P /usr/share/ppd/cups-pdf/CUPS-PDF_opt.ppd -o PageSize=A4
fi
lpadmin -d PDF
