#!/usr/bin/env bash
# Printer stand-in: a printer is a device and is not rebuilt here. This sets up CUPS from Debian's
# packages with a cups-pdf queue, PDF, as the default printer; cups-pdf writes each job as a PDF
# under the user's ~/PDF. Run as root.
set -e
need=""
for p in cups printer-driver-cups-pdf; do
  dpkg -s "$p" >/dev/null 2>&1 || need="$need $p"
done
if [ -n "$need" ]; then
  apt-get update
  DEBIAN_FRONTEND=noninteractive apt-get install -y $need
fi
pgrep -x cupsd >/dev/null || cupsd
for i in $(seq 50); do lpstat -r | grep -qx "scheduler is running" && break; sleep 0.2; done
lpstat -p PDF >/dev/null 2>&1 || lpadmin -p PDF -E -v cups-pdf:/ -P /usr/share/ppd/cups-pdf/CUPS-PDF_opt.ppd
lpadmin -d PDF
