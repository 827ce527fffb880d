#!/bin/bash
# Stand-in for the printer: a CUPS PDF printer (Debian's cups and printer-driver-cups-pdf) made the
# default printer, so that Mono's printing finds one. Printed pages land as PDF files in ~/PDF
# (cups-pdf's output folder for the printing user).
pgrep -x cupsd > /dev/null || /usr/sbin/cupsd
for i in $(seq 1 25); do lpstat -r > /dev/null 2>&1 && break; sleep 0.2; done
lpstat -p PDF > /dev/null 2>&1 || lpadmin -p PDF -E -v cups-pdf:/ -P /usr/share/ppd/cups-pdf/CUPS-PDF_opt.ppd 2> /dev/null
lpadmin -d PDF
