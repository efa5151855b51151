#!/bin/sh
# Printer stand-in: starts the CUPS daemon and, when there is no default printer, adds a
# cups-pdf queue named PDF and makes it the default. Prints land as PDF files (in ~/PDF for root
# by cups-pdf's default setting). Needs Debian's cups and printer-driver-cups-pdf.
pgrep -x cupsd >/dev/null || cupsd
for i in 1 2 3 4 5 6 7 8 9 10; do lpstat -r 2>/dev/null | grep -q 'is running' && break; sleep 1; done
if ! lpstat -d 2>/dev/null | grep -q '^system default destination'; then
    lpadmin -p PDF -v cups-pdf:/ -m lsb/usr/cups-pdf/CUPS-PDF_opt.ppd -E
    lpadmin -d PDF
fi
lpstat -d
