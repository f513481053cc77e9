#!/usr/bin/env bash
# Printer stand-in (not part of the program): Mono needs an installed printer even for a print
# preview. Installs Debian's cups + printer-driver-cups-pdf, starts cupsd without systemd and makes
# the default queue "PDF", which writes every job as a PDF file into $OUT. Safe to run twice.
set -euo pipefail
OUT=/var/spool/cups-pdf/out
need=""
for p in cups printer-driver-cups-pdf; do
  dpkg -s "$p" >/dev/null 2>&1 || need="$need $p"
done
if [ -n "$need" ]; then
  apt-get update -qq
  DEBIAN_FRONTEND=noninteractive apt-get install -y -qq --no-install-recommends $need >/dev/null
fi
mkdir -p "$OUT"
chmod 1777 "$OUT"
sed -i -E "s|^#?Out .*|Out $OUT|" /etc/cups/cups-pdf.conf
if ! lpstat -r 2>/dev/null | grep -q "is running"; then
  cupsd
  for i in $(seq 1 50); do
    lpstat -r 2>/dev/null | grep -q "is running" && break
    sleep 0.2
  done
fi
lpadmin -p PDF -v cups-pdf:/ -E -P /usr/share/ppd/cups-pdf/CUPS-PDF_opt.ppd
lpadmin -d PDF
echo "printer PDF ready, files in $OUT"
