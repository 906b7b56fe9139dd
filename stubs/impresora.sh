#!/bin/bash
# The printer's stand-in: Debian's CUPS (packages cups and printer-driver-cups-pdf) with a PDF
# queue made the default; cups-pdf writes each printed job as a PDF under ~/PDF.
pgrep -x cupsd >/dev/null || cupsd
for i in $(seq 50); do lpstat -r 2>/dev/null | grep -q "is running" && break; sleep 0.1; done
lpstat -p PDF >/dev/null 2>&1 || lpadmin -p PDF -E -v cups-pdf:/ -m lsb/usr/cups-pdf/CUPS-PDF_opt.ppd 2>/dev/null
lpoptions -d PDF >/dev/null
