#!/usr/bin/env bash
# Stand-in for the receipt printer of 002_exam10caseStudy: CUPS with Debian's cups-pdf virtual
# printer (packages cups, printer-driver-cups-pdf). Starts cupsd when it isn't running and, when
# there is no default queue, adds a cups-pdf queue named PDF and makes it the default.
# A printed receipt lands as a PDF in ~/PDF.
pgrep -x cupsd >/dev/null || cupsd
lpstat -d 2>/dev/null | grep -q "system default destination:" && exit 0
lpadmin -p PDF -E -v cups-pdf:/ -m lsb/usr/cups-pdf/CUPS-PDF_opt.ppd
lpadmin -d PDF
