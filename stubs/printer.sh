#!/bin/sh
# Stand-in for a printer, which this machine lacks: CUPS with cups-pdf (Debian's cups and
# printer-driver-cups-pdf). Starts cupsd when it is not running and makes a queue named PDF the
# default; what is printed to it lands as a PDF file in ~/PDF of the user who printed it.
pgrep -x cupsd >/dev/null || cupsd
for i in 1 2 3 4 5 6 7 8 9 10; do lpstat -r >/dev/null 2>&1 && break; sleep 1; done
lpstat -p PDF >/dev/null 2>&1 || lpadmin -p PDF -v cups-pdf:/ -m lsb/usr/cups-pdf/CUPS-PDF_opt.ppd -E
lpadmin -d PDF
