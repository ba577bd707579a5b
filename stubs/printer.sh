#!/bin/bash
# Stand-in for the clinic's label printer (a device, not rebuilt here): Debian's cups-pdf
# virtual printer, queue PDF, made the CUPS default so PrintDocument.Print() has a printer.
# Each job lands as a PDF under ~/PDF.
set -e
pgrep -x cupsd >/dev/null || cupsd
for i in $(seq 1 30); do lpstat -r 2>/dev/null | grep -q "is running" && break; sleep 1; done
lpadmin -p PDF -E -v cups-pdf:/ -m lsb/usr/cups-pdf/CUPS-PDF_opt.ppd
lpadmin -d PDF
