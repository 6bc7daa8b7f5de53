#!/bin/sh
# Stand-in for the shop's printer: starts CUPS and, when no default printer is there, adds Debian's
# cups-pdf printer "PDF" as the default (packages cups, printer-driver-cups-pdf). Each print job
# becomes a PDF in ~/PDF. Needs root, as lpadmin does.
lpstat -r 2>/dev/null | grep -q "is running" || { cupsd && sleep 2; }
if ! lpstat -d 2>/dev/null | grep -q ':'; then
    lpadmin -p PDF -v cups-pdf:/ -E -P /usr/share/ppd/cups-pdf/CUPS-PDF_opt.ppd
    lpadmin -d PDF
fi
