#!/bin/bash
# Sets up the PDF printer that stands in for the ticket/A4 printers: a local CUPS server (cupsd, started
# here since the container has no systemd) with two cups-pdf queues, TICKET (the default printer) and A4.
# Every printed job lands as a PDF file named "job_<id>-<title>.pdf" in /var/spool/cups-pdf/ANONYMOUS.
# Idempotent: installs, configures, starts and adds only what is missing.
set -e
OUT=/var/spool/cups-pdf/ANONYMOUS

if ! command -v cupsd >/dev/null || [ ! -e /usr/lib/cups/backend/cups-pdf ] || ! command -v pdftotext >/dev/null; then
    export DEBIAN_FRONTEND=noninteractive
    apt-get update -q
    apt-get install -y -q cups printer-driver-cups-pdf poppler-utils
fi

# One known folder for every job, whoever prints; each file prefixed with its job number.
sed -i -E "s|^#?Out .*|Out $OUT|; s|^#?Label .*|Label 1|" /etc/cups/cups-pdf.conf
mkdir -p "$OUT"

if ! lpstat -r 2>/dev/null | grep -qx 'scheduler is running'; then
    /usr/sbin/cupsd
    for i in $(seq 1 50); do
        lpstat -r 2>/dev/null | grep -qx 'scheduler is running' && break
        sleep 0.2
    done
fi

for cola in TICKET A4; do
    lpstat -p "$cola" >/dev/null 2>&1 || lpadmin -p "$cola" -E -v cups-pdf:/ -m lsb/usr/cups-pdf/CUPS-PDF_opt.ppd
done
lpadmin -d TICKET
