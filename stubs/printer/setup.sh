#!/usr/bin/env bash
# Printer stand-in: starts CUPS (when it is not running) and adds the PDF printer of cups-pdf as
# the default queue "IRYO_PDF", so that System.Drawing.Printing under Mono lists a printer and a
# print job ends in a PDF file: ~/PDF/ of the user who printed (cups-pdf's "Out ${HOME}/PDF").
# Installs nothing: needs the Debian packages cups-daemon, cups-client, printer-driver-cups-pdf.
# Idempotent; run as root.
set -euo pipefail
queue=IRYO_PDF
ppd=/usr/share/ppd/cups-pdf/CUPS-PDF_opt.ppd
command -v cupsd >/dev/null && [ -f "$ppd" ] || { echo "printer stand-in: cups-daemon, cups-client and printer-driver-cups-pdf are needed" >&2; exit 1; }
if ! lpstat -r 2>/dev/null | grep -q 'is running'; then
  mkdir -p /run/cups
  cupsd
  for _ in $(seq 1 50); do lpstat -r 2>/dev/null | grep -q 'is running' && break; sleep 0.2; done
fi
lpstat -p "$queue" >/dev/null 2>&1 || lpadmin -p "$queue" -E -v cups-pdf:/ -P "$ppd"
lpadmin -d "$queue"
lpstat -p "$queue" -d
