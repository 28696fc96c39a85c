#!/usr/bin/env bash
# The printer's stand-in: a CUPS queue that writes each print job as a PDF file (cups-pdf),
# under PDF/ in the printing user's home. Needs Debian's cups and printer-driver-cups-pdf.
# Starts cupsd when it is not running, and adds the default queue when it is missing.
set -e
pgrep -x cupsd > /dev/null || cupsd
for i in $(seq 30); do lpstat -r 2> /dev/null | grep -q "is running" && break; sleep 1; done
if ! lpstat -p PDF > /dev/null 2>&1; then
    lpadmin -p PDF -E -v cups-pdf:/ -m lsb/usr/cups-pdf/CUPS-PDF_opt.ppd
fi
lpadmin -d PDF
