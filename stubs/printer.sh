#!/bin/bash
# Stand-in for the badge printer: a CUPS queue on cups-pdf that turns each printed badge into a
# PDF (for root, in ~/PDF), made the default printer. Installs what is missing and starts cupsd.
set -e
command -v lpadmin > /dev/null && [ -e /usr/lib/cups/backend/cups-pdf ] ||
    DEBIAN_FRONTEND=noninteractive apt-get install -y -q --no-install-recommends cups printer-driver-cups-pdf
pgrep -x cupsd > /dev/null || cupsd
until lpstat -r | grep -q "scheduler is running"; do sleep 1; done
lpadmin -p Badges -E -v cups-pdf:/ -P /usr/share/ppd/cups-pdf/CUPS-PDF_opt.ppd
lpadmin -d Badges
