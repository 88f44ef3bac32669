#!/usr/bin/env bash
# Stand-in printer: Debian's CUPS with cups-pdf. Starts cupsd (no browsing) when it is not running and adds
# the queue "PDF", made the default printer, which writes each print job as a PDF file.
set -e
command -v cupsd >/dev/null && [ -d /usr/share/ppd/cups-pdf ] || apt-get install -y cups printer-driver-cups-pdf
up() { for i in $(seq 40); do lpstat -r 2>/dev/null | grep -q "is running" && return; sleep 0.25; done; }
if ! lpstat -r 2>/dev/null | grep -q "is running"; then
  mkdir -p /run/cups
  cupsd
  up
  cupsctl Browsing=No
  up
fi
lpadmin -p PDF -v cups-pdf:/ -P /usr/share/ppd/cups-pdf/CUPS-PDF_opt.ppd -E 2>/dev/null
lpadmin -d PDF
out=$(sed -n 's/^Out[[:space:]]\+//p' /etc/cups/cups-pdf.conf)
out=${out:-\${HOME\}/PDF}
echo "Printer PDF ready (default). Jobs of $(id -un) land as PDF files in ${out//\$\{HOME\}/$HOME}"
