#!/bin/sh
# Printer stand-in: no real printer is rebuilt here. This starts the CUPS server when it is not
# running and makes a cups-pdf queue ("PDF") the default destination, so that "Print ID Card"
# writes the page as a PDF file into ~/PDF (Debian packages cups and printer-driver-cups-pdf).
set -e
pgrep -x cupsd >/dev/null || cupsd
for i in 1 2 3 4 5 6 7 8 9 10; do lpstat -r | grep -q "scheduler is running" && break; sleep 1; done
lpadmin -p PDF -E -v cups-pdf:/ -P /usr/share/ppd/cups-pdf/CUPS-PDF_opt.ppd
lpadmin -d PDF
