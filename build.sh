#!/usr/bin/env bash
# ./build.sh test   installs what this machine lacks, builds, and runs the tests under Xvfb.
# ./build.sh start  installs, builds, and starts the program under Xvfb with its stand-ins, the
#                   maker's web server among them on 127.0.0.1:8790 (the ServerUrl setting).
set -euo pipefail
cd "$(dirname "$0")"
need=""
for p in mono-complete xvfb xauth gcc libx11-dev libxtst-dev sqlite3 xdotool fonts-wqy-zenhei trayer; do
  dpkg -s "$p" >/dev/null 2>&1 || need="$need $p"
done
if [ -n "$need" ]; then
  apt-get update -qq
  DEBIAN_FRONTEND=noninteractive apt-get install -y -qq $need >/dev/null
fi
screen="-screen 0 1366x768x24"
# trayer is the system tray the tray icon docks into, at the screen's bottom left corner.
tray='trayer --edge bottom --align left --height 26 & t=$!; sleep 1; "$@"; r=$?; kill $t; exit $r'
case "${1:-}" in
  test)
    xvfb-run -a -s "$screen" sh -c "$tray" - dotnet test tests/NORNENIA.Tests.vbproj ;;
  start)
    dotnet build src/NORNENIA.vbproj
    dotnet build stubs/server/Server.vbproj
    mono stubs/server/bin/Debug/net48/Server.exe 8790 stubs/server/www &
    server=$!
    trap 'kill $server 2>/dev/null' EXIT
    cd src/bin/Debug/net48
    xvfb-run -a -s "$screen" sh -c "$tray" - mono NORNENIA.exe ;;
  *)
    echo "usage: $0 test|start" >&2; exit 2 ;;
esac
