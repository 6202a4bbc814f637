#!/usr/bin/env bash
# STAND-IN for a printer: starts CUPS and adds the queue "PDF" (cups-pdf), which writes every
# print job as a PDF file in ~/PDF/, and makes it the default printer. Needs the Debian packages
# cups and printer-driver-cups-pdf.
set -e
pgrep -x cupsd >/dev/null || cupsd
for i in $(seq 1 40); do lpstat -r 2>/dev/null | grep -q "is running" && break; sleep 0.5; done
lpadmin -p PDF -v cups-pdf:/ -E -m lsb/usr/cups-pdf/CUPS-PDF_opt.ppd
lpadmin -d PDF
