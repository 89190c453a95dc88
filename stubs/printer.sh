#!/usr/bin/env bash
# Stand-in for a printer: Debian's CUPS with the cups-pdf driver as the default printer "PDF".
# A page printed by the program lands as a PDF file in ~/PDF. Needs the packages cups and
# printer-driver-cups-pdf.
# A cupsd that is still shutting down is waited for, then a new one started.
for i in $(seq 1 40); do
    lpstat -r 2>/dev/null | grep -q "is running" && break
    pgrep -x cupsd >/dev/null || cupsd
    sleep 0.5
done
lpstat -p PDF >/dev/null 2>&1 || lpadmin -p PDF -v cups-pdf:/ -m lsb/usr/cups-pdf/CUPS-PDF_noopt.ppd -E
lpadmin -d PDF
