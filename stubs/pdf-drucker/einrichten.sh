#!/bin/bash
# Stand-in for the printer: a CUPS PDF printer (Debian's cups and printer-driver-cups-pdf) made the
# default printer, so that Mono's printing finds one. Printed pages land as PDF files in ~/PDF
# (cups-pdf's output folder for the printing user).
pgrep -x cupsd > /dev/null || /usr/sbin/cupsd
for i in $(seq 1 25); do lpstat -r > /dev/null 2>&1 && break; sleep 0.2; done
# Mono draws a landscape page turned already and still asks CUPS to turn it ("landscape"), which
# CUPS's pstops filter does to every page but the first. The printer takes Mono's PostScript as it
# is, as a printer prints the page it is given.
PPD=$(mktemp)
sed 's|^\*% cupsFilter:.*|*cupsFilter: "application/postscript 0 -"|' /usr/share/ppd/cups-pdf/CUPS-PDF_opt.ppd > "$PPD"
lpadmin -p PDF -E -v cups-pdf:/ -P "$PPD" 2> /dev/null
rm -f "$PPD"
lpadmin -d PDF
