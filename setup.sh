#!/usr/bin/env bash
# Installs on a new Debian machine all that building, running and testing the suite need,
# and sets up the printer stand-in: CUPS with the cups-pdf printer as the default, so that
# printed pages land as PDF files in ~/PDF. Running it again does no harm.
set -euo pipefail
export DEBIAN_FRONTEND=noninteractive
packages="mono-complete libmono-sqlite4.0-cil xvfb xauth xdotool xclip xdg-utils sqlite3 cups printer-driver-cups-pdf poppler-utils"
if ! dpkg -s $packages >/dev/null 2>&1; then
    apt-get update
    apt-get install -y --no-install-recommends $packages
fi
command -v dotnet >/dev/null || { echo "setup.sh: the .NET SDK (dotnet) is needed" >&2; exit 1; }

# The printer stand-in.
# (lpstat -r ends with 0 also when it says "scheduler is not running").
running() { lpstat -r 2>/dev/null | grep -qx "scheduler is running"; }
if ! running; then
    (service cups start || /usr/sbin/cupsd) >/dev/null 2>&1 || true
    for i in $(seq 1 30); do running && break; sleep 1; done
fi
if ! lpstat -p PDF >/dev/null 2>&1; then
    lpadmin -p PDF -E -v cups-pdf:/ -m lsb/usr/cups-pdf/CUPS-PDF_opt.ppd
fi
lpadmin -d PDF
mkdir -p "$HOME/PDF"
