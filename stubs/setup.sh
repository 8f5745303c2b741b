#!/usr/bin/env bash
# Gets this machine ready to run H8202MT and its tests (Debian): installs what it lacks, starts MariaDB
# (the stand-in for the Oracle database) with the sample data, and starts CUPS with a PDF printer (the
# stand-in for the printer; pages land as PDF files in ~/PDF).
set -euo pipefail
here=$(cd "$(dirname "$0")" && pwd)
need=""
for p in mono-complete xvfb xauth mariadb-server fonts-ipafont-gothic cups printer-driver-cups-pdf; do
  dpkg -s "$p" >/dev/null 2>&1 || need="$need $p"
done
if [ -n "$need" ]; then
  apt-get update -qq
  DEBIAN_FRONTEND=noninteractive apt-get install -y -qq $need >/dev/null
fi
bash "$here/db.sh"
if ! lpstat -r 2>/dev/null | grep -q "scheduler is running"; then
  cupsd
  for _ in $(seq 30); do lpstat -r 2>/dev/null | grep -q "scheduler is running" && break; sleep 1; done
fi
if ! lpstat -p PDF >/dev/null 2>&1; then
  lpadmin -p PDF -v cups-pdf:/ -m lsb/usr/cups-pdf/CUPS-PDF_opt.ppd -E 2>/dev/null
  lpadmin -d PDF
fi
