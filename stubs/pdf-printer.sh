#!/bin/sh
# Stand-in for a printer: Debian's CUPS with printer-driver-cups-pdf, a queue named PDF whose pages
# land as PDF files in $HOME/PDF. Starts cupsd where it is not running, adds the queue where it is
# missing and makes it the default printer. Safe to run again. Needs root.
set -e
running() { lpstat -r 2>/dev/null | grep -qx 'scheduler is running'; }
running || cupsd
until running; do sleep 1; done
lpstat -p PDF >/dev/null 2>&1 || lpadmin -p PDF -E -v cups-pdf:/ -m lsb/usr/cups-pdf/CUPS-PDF_noopt.ppd
lpadmin -d PDF
