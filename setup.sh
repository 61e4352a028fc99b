#!/bin/bash
# Installs what the build, the tests and the program need on Debian (run as root), and starts
# CUPS with the cups-pdf printer as the default printer; it writes each job as a PDF under
# /var/spool/cups-pdf/USER.
set -euo pipefail
export DEBIAN_FRONTEND=noninteractive
apt-get update -q
apt-get install -y -q mono-complete xvfb xauth libgdiplus libsqlite3-0 cups cups-pdf poppler-utils xdg-utils mupdf
sed -i -e 's|^Out .*|Out /var/spool/cups-pdf/${USER}|' -e 's/^#Label 0/Label 2/' /etc/cups/cups-pdf.conf
lpstat -r 2>/dev/null | grep -q "is running" || cupsd
for i in $(seq 1 30); do lpstat -r 2>/dev/null | grep -q "is running" && break; sleep 1; done
lpadmin -p PDF -v cups-pdf:/ -m lsb/usr/cups-pdf/CUPS-PDF_noopt.ppd -E 2>/dev/null
lpadmin -d PDF
