#!/bin/sh
# Stand-in for the printer, a device: CUPS with Debian's cups-pdf queue, named PDF and made the
# default, turns each print job into a PDF file. Mono prints and previews only through an
# installed printer. Installs (as root) what it needs and starts cupsd when it is not running.
set -e
if ! command -v lpadmin >/dev/null || [ ! -f /usr/share/ppd/cups-pdf/CUPS-PDF_opt.ppd ]; then
    apt-get update
    DEBIAN_FRONTEND=noninteractive apt-get install -y --no-install-recommends cups printer-driver-cups-pdf
fi
pgrep -x cupsd >/dev/null || cupsd
for wait in 1 2 3 4 5 6 7 8 9 10; do lpstat -r | grep -q 'scheduler is running' && break; sleep 1; done
lpadmin -p PDF -v cups-pdf:/ -E -P /usr/share/ppd/cups-pdf/CUPS-PDF_opt.ppd
lpoptions -d PDF >/dev/null
