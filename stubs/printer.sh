#!/bin/bash
# Stand-in for the office printer: a CUPS PDF printer (cups-pdf) as the default, so Mono's printing and print previews have a device.
command -v cupsd >/dev/null && [ -e /usr/lib/cups/backend/cups-pdf ] || { apt-get update -qq && DEBIAN_FRONTEND=noninteractive apt-get install -y -qq cups printer-driver-cups-pdf >/dev/null; }
lpstat -r 2>/dev/null | grep -q "is running" || { cupsd; for i in $(seq 1 20); do lpstat -r 2>/dev/null | grep -q "is running" && break; sleep 0.5; done; }
lpstat -p PDF >/dev/null 2>&1 || lpadmin -p PDF -E -v cups-pdf:/ -m lsb/usr/cups-pdf/CUPS-PDF_opt.ppd 2>/dev/null || lpadmin -p PDF -E -v cups-pdf:/
lpadmin -d PDF
