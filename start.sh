#!/usr/bin/env bash
# Builds SisCCoH, puts its data files where the code reads them, and starts it in a virtual display
# in the users' culture, pt-BR with its decimal comma (DISPLAY=:5; watch it with a VNC viewer or take
# screenshots with `import -window root -display :5`).
set -euo pipefail
cd "$(dirname "$0")"
dotnet build src/SisCCoH.vbproj
mkdir -p "$HOME/.config/SisCCoH"
cp -n data/* "$HOME/.config/SisCCoH/" 2>/dev/null || true
pgrep -f "Xvfb :5" >/dev/null || { Xvfb :5 -screen 0 1280x1024x24 & sleep 1; }
DISPLAY=:5 MONO_IOMAP=all LANG=pt_BR.UTF-8 LC_ALL=pt_BR.UTF-8 exec mono src/bin/Debug/net48/SisCCoH.exe
