#!/usr/bin/env bash
# Stand-in for a printer: Debian's CUPS with the cups-pdf driver as the default printer "PDF".
# A page printed by the program lands as a PDF file in ~/PDF. Needs the packages cups and
# printer-driver-cups-pdf.
pgrep -x cupsd >/dev/null || cupsd
for i in $(seq 1 20); do lpstat -r 2>/dev/null | grep -q "is running" && break; sleep 0.5; done
lpstat -p PDF >/dev/null 2>&1 || lpadmin -p PDF -v cups-pdf:/ -m lsb/usr/cups-pdf/CUPS-PDF_noopt.ppd -E
lpadmin -d PDF
