#!/bin/sh
# Stand-in for a Windows printer: starts cupsd with a cups-pdf queue "PDF" as the default
# printer; every printout lands as a PDF in $HOME/PDF. Needs root (as in CI and here).
running() { lpstat -r 2>/dev/null | grep -q "is running"; }
if ! running; then
    /usr/sbin/cupsd
    for i in 1 2 3 4 5 6 7 8 9 10; do running && break; sleep 1; done
fi
lpstat -p PDF >/dev/null 2>&1 || lpadmin -p PDF -v cups-pdf:/ -E -m lsb/usr/cups-pdf/CUPS-PDF_opt.ppd 2>/dev/null
lpadmin -d PDF
