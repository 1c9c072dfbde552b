#!/bin/sh
# Stand-in for a printer: starts CUPS and makes a cups-pdf queue (Debian's cups and
# printer-driver-cups-pdf) the default printer, so that "Drukuj" writes a PDF into ~/PDF.
set -e
pgrep -x cupsd >/dev/null || cupsd
until lpstat -r | grep -qx "scheduler is running"; do sleep 0.2; done
lpadmin -p PDF -E -v cups-pdf:/ -P /usr/share/ppd/cups-pdf/CUPS-PDF_opt.ppd
lpadmin -d PDF
