#!/usr/bin/env bash
# The printer stand-in: starts CUPS if it is not running and makes cups-pdf's "PDF" (PDF files instead of paper) the default printer.
pgrep -x cupsd >/dev/null || cupsd
for i in $(seq 20); do lpstat -r 2>/dev/null | grep -q 'is running' && break; sleep 1; done
lpstat -v PDF >/dev/null 2>&1 || lpadmin -p PDF -E -v cups-pdf:/ -m lsb/usr/cups-pdf/CUPS-PDF_opt.ppd
lpadmin -d PDF
