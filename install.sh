#!/usr/bin/env bash
# Installs what PrineTec needs on Debian: Mono to run it, MariaDB for its database, Xvfb for a
# display where there is none, CUPS with the PDF printer as the printer (and poppler to read its PDFs).
set -e
need=""
for package in mono-complete mariadb-server xvfb cups printer-driver-cups-pdf poppler-utils; do
  dpkg -s "$package" >/dev/null 2>&1 || need="$need $package"
done
if [ -n "$need" ]; then
  apt-get update -qq
  DEBIAN_FRONTEND=noninteractive apt-get install -y -qq $need >/dev/null
fi
