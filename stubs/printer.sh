#!/usr/bin/env bash
# Stand-in printer for Code > Print: Debian's cups with the cups-pdf driver. Starts cupsd and makes
# a queue named PDF the default printer; printed pages land as PDF files in ~/PDF.
set -eu
pgrep -x cupsd >/dev/null || cupsd
for _ in $(seq 50); do lpstat -r >/dev/null 2>&1 && break; sleep 0.2; done
lpadmin -p PDF -v cups-pdf:/ -m lsb/usr/cups-pdf/CUPS-PDF_opt.ppd -E
lpadmin -d PDF
