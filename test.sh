#!/usr/bin/env bash
# Installs what is missing (Mono, Xvfb, PostgreSQL), brings the database up, builds and
# runs the tests under a virtual display of their own.
set -euo pipefail
cd "$(dirname "$0")"
if ! dpkg -s mono-complete xvfb postgresql >/dev/null 2>&1; then
    sudo=$([ "$(id -u)" = 0 ] || echo sudo)
    $sudo apt-get update
    DEBIAN_FRONTEND=noninteractive $sudo apt-get install -y mono-complete xvfb postgresql
fi
./db-up.sh
# A display of their own, whatever DISPLAY holds: -displayfd makes Xvfb pick a free one
# and write its number once it takes clients.
shown=$(mktemp)
Xvfb -displayfd 3 -screen 0 1024x768x24 3>"$shown" 2>"$shown.log" &
trap "kill $!; rm -f $shown $shown.log" EXIT
while [ ! -s "$shown" ]; do kill -0 $! || { cat "$shown.log"; exit 1; }; sleep 0.1; done
export DISPLAY=:$(cat "$shown")
dotnet test tests/WindowsApplication141.Tests.vbproj
