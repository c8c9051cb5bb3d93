#!/usr/bin/env bash
# The printer's stand-in: a CUPS queue, made the default, that writes each print job as PostScript
# to one file, /tmp/checklist-printout.ps. Run as root; running it again is harmless.
set -e
out=/tmp/checklist-printout.ps
command -v cupsd >/dev/null || DEBIAN_FRONTEND=noninteractive apt-get install -y cups
conf=/etc/cups/cups-files.conf
if ! grep -q '^FileDevice Yes' "$conf"; then
    echo 'FileDevice Yes' >> "$conf"
    pkill -x cupsd || true
    while pgrep -x cupsd >/dev/null; do sleep 1; done
fi
pgrep -x cupsd >/dev/null || cupsd
for i in $(seq 30); do lpstat -r | grep -q 'is running' && break; sleep 1; done
lpadmin -p checklist -E -v "file://$out" -m drv:///sample.drv/generic.ppd
lpadmin -d checklist
