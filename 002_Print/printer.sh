#!/usr/bin/env bash
# The printer stand-in. These machines have no printer, so Debian's CUPS with the cups-pdf driver
# stands in for one: a queue named PDF, set as the default, that writes each job it is sent as a
# PDF file in $HOME/PDF. This sets up whatever of it is missing: the packages, cupsd, the queue.
set -e
dpkg -s cups printer-driver-cups-pdf >/dev/null 2>&1 ||
  { apt-get update && DEBIAN_FRONTEND=noninteractive apt-get install -y cups printer-driver-cups-pdf; }
pgrep -x cupsd >/dev/null || cupsd
for try in $(seq 20); do lpstat -r | grep -q "scheduler is running" && break; sleep 0.5; done
lpstat -v PDF >/dev/null 2>&1 || lpadmin -p PDF -v cups-pdf:/ -m lsb/usr/cups-pdf/CUPS-PDF_noopt.ppd -E
lpadmin -d PDF
