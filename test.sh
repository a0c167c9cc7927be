#!/usr/bin/env bash
# Installs what is missing (Mono, Xvfb, PostgreSQL), brings the database up, builds and
# runs the tests, under a virtual display of their own when there is no display.
set -euo pipefail
cd "$(dirname "$0")"
if ! dpkg -s mono-complete xvfb postgresql >/dev/null 2>&1; then
    sudo=$([ "$(id -u)" = 0 ] || echo sudo)
    $sudo apt-get update
    DEBIAN_FRONTEND=noninteractive $sudo apt-get install -y mono-complete xvfb postgresql
fi
./db-up.sh
if [ -z "${DISPLAY:-}" ]; then
    Xvfb :87 -screen 0 1024x768x24 >/dev/null 2>&1 &
    trap "kill $!" EXIT
    export DISPLAY=:87
fi
dotnet test tests/WindowsApplication141.Tests.vbproj
