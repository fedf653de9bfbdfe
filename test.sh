#!/bin/bash
# Installs what DISCo needs (Mono, Xvfb, sqlite3, the CUPS-PDF printer stand-in), builds it and
# runs its tests under Xvfb.
set -e
cd "$(dirname "$0")"
export DEBIAN_FRONTEND=noninteractive
if ! command -v mono >/dev/null || ! command -v xvfb-run >/dev/null || ! command -v sqlite3 >/dev/null || ! command -v lpadmin >/dev/null || [ ! -e /usr/lib/cups/backend/cups-pdf ]; then
  apt-get update
  apt-get install -y mono-devel xvfb xauth sqlite3 cups cups-client printer-driver-cups-pdf
fi
bash stubs/setup-printer.sh
grep -q "www.updates.example" /etc/hosts || echo "127.0.0.1 www.updates.example" >> /etc/hosts
cd tests/DISCo.Tests
MONO_IOMAP=all LANG=en_US.UTF-8 xvfb-run -a dotnet test
