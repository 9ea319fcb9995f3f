#!/bin/sh
# Stand-in printer: sets up Debian's CUPS with the cups-pdf queue "PDF" as the default printer,
# so a bill the program prints lands as a PDF file (cups-pdf writes it to the printing user's ~/PDF,
# made here, as cups-pdf makes it only with the first file). Safe to run again.
set -e
command -v cupsd >/dev/null && [ -e /usr/lib/cups/backend/cups-pdf ] || {
    apt-get update && apt-get install -y cups printer-driver-cups-pdf; }
lpstat -r 2>/dev/null | grep -q "is running" || { cupsd; sleep 2; }
lpstat -p PDF >/dev/null 2>&1 || lpadmin -p PDF -v cups-pdf:/ -E -m lsb/usr/cups-pdf/CUPS-PDF_opt.ppd
lpoptions -d PDF >/dev/null
mkdir -p "$HOME/PDF"
lpstat -d
