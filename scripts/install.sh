#!/usr/bin/env bash
# Installs what building, starting and testing Project127 needs on a fresh Debian machine:
# Mono (runs the net48 program and tests), Xvfb and xdotool (a screen without a display),
# ImageMagick (screenshots), SQLite (the SQL Server stand-in's store), CUPS with its PDF printer.
set -euo pipefail
export DEBIAN_FRONTEND=noninteractive
apt-get update
apt-get install -y mono-complete xvfb xauth xdotool imagemagick \
  libsqlite3-0 sqlite3 cups printer-driver-cups-pdf poppler-utils
