#!/usr/bin/env bash
# Stand-in for a printer: starts the local CUPS daemon, if it isn't running, and adds a CUPS-PDF
# queue named PDF as the default printer, so that the print dialog and its preview have a device.
# Needs Debian's cups and printer-driver-cups-pdf, and root.
set -eu
pgrep -x cupsd > /dev/null || cupsd
for i in $(seq 1 50); do lpstat -r > /dev/null 2>&1 && break; sleep 0.1; done
if ! lpstat -v PDF > /dev/null 2>&1; then
    lpadmin -p PDF -E -v cups-pdf:/ -P /usr/share/ppd/cups-pdf/CUPS-PDF_opt.ppd 2> /dev/null
fi
lpadmin -d PDF
