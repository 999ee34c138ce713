#!/usr/bin/env bash
# Printer stand-in: Debian's CUPS with the cups-pdf queue "PDF" as the default printer, so that the
# print previews have a printer. Starts cupsd when it is not running and adds the queue when it is
# missing; running it again changes nothing. Needs root and the packages cups, printer-driver-cups-pdf.
set -e
pgrep -x cupsd > /dev/null || cupsd
for i in $(seq 50); do lpstat -r > /dev/null 2>&1 && break; sleep 0.2; done
lpstat -p PDF > /dev/null 2>&1 || lpadmin -p PDF -E -v cups-pdf:/ -P /usr/share/ppd/cups-pdf/CUPS-PDF_opt.ppd
lpadmin -d PDF
