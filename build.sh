#!/usr/bin/env bash
# ./build.sh test   installs what this machine lacks, builds, and runs the tests under Xvfb.
# ./build.sh start  installs, builds, and starts the program under Xvfb with its stand-ins.
set -euo pipefail
cd "$(dirname "$0")"
need=""
for p in mono-complete xvfb xauth gcc libx11-dev libxtst-dev sqlite3 xdotool; do
  dpkg -s "$p" >/dev/null 2>&1 || need="$need $p"
done
if [ -n "$need" ]; then
  apt-get update -qq
  DEBIAN_FRONTEND=noninteractive apt-get install -y -qq $need >/dev/null
fi
screen="-screen 0 1366x768x24"
case "${1:-}" in
  test)
    xvfb-run -a -s "$screen" dotnet test tests/NORNENIA.Tests.vbproj ;;
  start)
    dotnet build src/NORNENIA.vbproj
    cd src/bin/Debug/net48
    xvfb-run -a -s "$screen" mono NORNENIA.exe ;;
  *)
    echo "usage: $0 test|start" >&2; exit 2 ;;
esac
