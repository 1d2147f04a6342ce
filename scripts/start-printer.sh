#!/usr/bin/env bash
# Starts CUPS and makes its PDF printer (Debian's cups-pdf) the default printer: it stands in for
# the printer this machine lacks. A print lands as a PDF (see Out in /etc/cups/cups-pdf.conf).
set -euo pipefail
pgrep -x cupsd >/dev/null || /usr/sbin/cupsd
for i in $(seq 30); do lpstat -r >/dev/null 2>&1 && break; sleep 0.5; done
lpstat -p PDF >/dev/null 2>&1 || lpadmin -p PDF -E -v cups-pdf:/ -m lsb/usr/cups-pdf/CUPS-PDF_opt.ppd
lpadmin -d PDF
