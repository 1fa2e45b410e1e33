#!/usr/bin/env bash
# Installs what is missing (Mono, Xvfb, the Persian Windows locale), builds NorreVio and runs its
# tests under Mono on a virtual display. Run as root (it uses apt-get and localedef).
set -euo pipefail
cd "$(dirname "$0")"
missing=""
for package in mono-complete xvfb xauth locales; do
    dpkg -s "$package" >/dev/null 2>&1 || missing="$missing $package"
done
if [ -n "$missing" ]; then
    apt-get update -q
    DEBIAN_FRONTEND=noninteractive apt-get install -y -q $missing
fi
# The program is made for Persian Windows: system and ANSI code page windows-1256.
locale -a | grep -qi '^fa_IR\.cp1256$' || localedef -c -i fa_IR -f CP1256 fa_IR.CP1256 >/dev/null 2>&1 || locale -a | grep -qi '^fa_IR\.cp1256$'
export LC_ALL=fa_IR.CP1256 MONO_IOMAP=all
xvfb-run -a -s "-screen 0 1280x1024x24" dotnet test tests/NorreVio.Tests
