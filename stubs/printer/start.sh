#!/usr/bin/env bash
# Stand-in für einen Drucker: Debians cups mit printer-driver-cups-pdf (druckt in PDF-Dateien, ~/PDF).
# Startet cupsd und macht eine cups-pdf-Warteschlange zum Standarddrucker, wenn es keinen gibt.
pgrep -x cupsd >/dev/null || cupsd || exit 1
for i in $(seq 50); do lpstat -r 2>/dev/null | grep -q "is running" && break; sleep 0.2; done
if ! lpstat -d 2>/dev/null | grep -q "destination:"; then
    lpadmin -p PDF -v cups-pdf:/ -E -P /usr/share/ppd/cups-pdf/CUPS-PDF_opt.ppd || exit 1
    lpoptions -d PDF >/dev/null || exit 1
fi
