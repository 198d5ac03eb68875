#!/usr/bin/env bash
# Stands in for the printer: CUPS with the cups-pdf driver as the default printer PDF. Each print
# lands as a PDF in cups-pdf's output folder (~/PDF).
set -e
pgrep -x cupsd >/dev/null || cupsd
for i in $(seq 30); do lpstat -r >/dev/null 2>&1 && break; sleep 0.5; done
lpstat -p PDF >/dev/null 2>&1 || lpadmin -p PDF -v cups-pdf:/ -E -P /usr/share/ppd/cups-pdf/CUPS-PDF_opt.ppd
lpadmin -d PDF
