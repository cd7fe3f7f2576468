#!/usr/bin/env bash
# Stand-in printer: the program prints to a real device, which is not rebuilt here. This starts
# CUPS with the cups-pdf virtual printer as the default queue, so each printed page arrives as a
# PDF file (the Out folder of /etc/cups/cups-pdf.conf, $HOME/PDF by default). Running it again
# does no harm.
set -e
mkdir -p /run/cups
pgrep -x cupsd >/dev/null || cupsd
for i in $(seq 1 20); do lpstat -r 2>/dev/null | grep -q "is running" && break; sleep 0.5; done
lpstat -p PDF >/dev/null 2>&1 || lpadmin -p PDF -v cups-pdf:/ -P /usr/share/ppd/cups-pdf/CUPS-PDF_opt.ppd -E
lpadmin -d PDF
