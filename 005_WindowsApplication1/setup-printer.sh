#!/usr/bin/env bash
# Mono's print preview needs an installed printer: installs CUPS with its PDF printer from Debian
# if missing, starts cupsd and makes the PDF printer the default.
set -euo pipefail
if ! command -v cupsd >/dev/null || [ ! -d /usr/share/ppd/cups-pdf ]; then
  apt-get update -q && DEBIAN_FRONTEND=noninteractive apt-get install -y -q cups printer-driver-cups-pdf
fi
pgrep -x cupsd >/dev/null || { cupsd; sleep 2; }
if ! lpstat -d 2>/dev/null | grep -q "destination: PDF"; then
  lpadmin -p PDF -E -v cups-pdf:/ -P /usr/share/ppd/cups-pdf/CUPS-PDF_opt.ppd 2>/dev/null
  lpadmin -d PDF
fi
