#!/usr/bin/env bash
# Stand-in for the printer: starts CUPS when it isn't running and makes the cups-pdf queue "PDF"
# (Debian's printer-driver-cups-pdf) the default printer, so that a print lands as a PDF file in
# /var/spool/cups-pdf/ANONYMOUS (a job of a local user lands in that user's ~/PDF).
set -e
if ! lpstat -r 2>/dev/null | grep -q "is running"; then
  /usr/sbin/cupsd
  for _ in $(seq 50); do lpstat -r 2>/dev/null | grep -q "is running" && break; sleep 0.1; done
fi
lpstat -p PDF >/dev/null 2>&1 || lpadmin -p PDF -E -v cups-pdf:/ -P /usr/share/ppd/cups-pdf/CUPS-PDF_noopt.ppd
lpadmin -d PDF
lpstat -d
