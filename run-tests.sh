#!/usr/bin/env bash
# Installs what is missing (Mono, Xvfb, the Persian Windows locale, CUPS with a PDF printer for the
# print preview), builds NorreVio and runs its tests under Mono on a virtual display. Run as root
# (it uses apt-get, localedef and cupsd).
set -euo pipefail
cd "$(dirname "$0")"
missing=""
for package in mono-complete xvfb xauth locales cups printer-driver-cups-pdf; do
    dpkg -s "$package" >/dev/null 2>&1 || missing="$missing $package"
done
if [ -n "$missing" ]; then
    apt-get update -q
    DEBIAN_FRONTEND=noninteractive apt-get install -y -q $missing
fi
# The program is made for Persian Windows: system and ANSI code page windows-1256.
locale -a | grep -qi '^fa_IR\.cp1256$' || localedef -c -i fa_IR -f CP1256 fa_IR.CP1256 >/dev/null 2>&1 || locale -a | grep -qi '^fa_IR\.cp1256$'
# Mono's print preview needs an installed printer: CUPS with its PDF printer as the default.
pgrep -x cupsd >/dev/null || cupsd
for attempt in $(seq 40); do lpstat -r 2>/dev/null | grep -q "is running" && break; sleep 0.5; done
lpstat -p PDF >/dev/null 2>&1 || { lpadmin -p PDF -E -v cups-pdf:/ -m lsb/usr/cups-pdf/CUPS-PDF_opt.ppd 2>/dev/null; lpoptions -d PDF >/dev/null; }
export LC_ALL=fa_IR.CP1256 MONO_IOMAP=all
xvfb-run -a -s "-screen 0 1280x1024x24" dotnet test tests/NorreVio.Tests
