#!/usr/bin/env bash
# STAND-IN for a printer: starts Debian's CUPS when it isn't running and makes a CUPS-PDF queue,
# "PDF", the default printer. Pages printed to it land as a PDF file in ~/PDF of the user who
# printed. Needs the packages cups and printer-driver-cups-pdf, and root.
set -e
pgrep -x cupsd >/dev/null || /usr/sbin/cupsd </dev/null >/dev/null 2>&1
for attesa in $(seq 50); do lpstat -r >/dev/null 2>&1 && break; sleep 0.2; done
lpstat -p PDF >/dev/null 2>&1 || lpadmin -p PDF -v cups-pdf:/ -m lsb/usr/cups-pdf/CUPS-PDF_opt.ppd -E
lpadmin -d PDF
