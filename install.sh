#!/usr/bin/env bash
# Installs what the game needs to build, test and run on Debian, as root: Mono with Windows Forms
# and the Japanese code pages (save.dat, あとがき.txt), Xvfb for a machine with no display, and a
# Japanese font. The .NET SDK that builds it is expected on the machine already.
set -euo pipefail
apt-get update
DEBIAN_FRONTEND=noninteractive apt-get install -y --no-install-recommends \
    mono-devel libmono-system-windows-forms4.0-cil libmono-i18n-cjk4.0-cil \
    xvfb xauth fonts-ipafont-gothic
