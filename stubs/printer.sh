#!/bin/bash
# Stand-in printer: starts CUPS and adds the cups-pdf queue "PDF" (pages land in $HOME/PDF). Idempotent.
set -e
sed -i "s|^Out .*|Out $HOME/PDF|" /etc/cups/cups-pdf.conf
mkdir -p "$HOME/PDF"
up() { lpstat -r 2>/dev/null | grep -q "scheduler is running"; }
if ! up; then
  mkdir -p /run/cups
  cupsd
  for i in $(seq 50); do up && break; sleep 0.2; done
fi
lpstat -p PDF >/dev/null 2>&1 || lpadmin -p PDF -v cups-pdf:/ -P /usr/share/ppd/cups-pdf/CUPS-PDF_opt.ppd -E
lpstat -p PDF
