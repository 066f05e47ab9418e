#!/usr/bin/env bash
# Installs what a clean Debian machine lacks, builds StormWarn and runs its tests under Xvfb.
set -euo pipefail
cd "$(dirname "$0")"

missing=""
for package in mono-complete sqlite3 xvfb trayer espeak-ng xdotool imagemagick xdg-utils; do
    dpkg -s "$package" >/dev/null 2>&1 || missing="$missing $package"
done
if [ -n "$missing" ]; then
    apt-get update -q
    DEBIAN_FRONTEND=noninteractive apt-get install -y -q $missing
fi

export MSBUILDDISABLENODEREUSE=1
dotnet build tests/StormWarn.Tests -nologo

# A scratch HOME for settings, the registry and .asoundrc (ALSA's null device, the sound card's stand-in).
scratch=$(mktemp -d)
cp stubs/asoundrc "$scratch/.asoundrc"
xvfb=""
trap '[ -n "$xvfb" ] && kill "$xvfb"; rm -rf "$scratch"' EXIT
if [ -z "${DISPLAY:-}" ]; then
    number=90
    while [ -e "/tmp/.X11-unix/X$number" ]; do number=$((number + 1)); done
    setsid Xvfb ":$number" -screen 0 1280x800x24 >/dev/null 2>&1 &
    xvfb=$!
    export DISPLAY=":$number"
    sleep 2
fi
HOME="$scratch" MONO_IOMAP=all timeout 900 dotnet test tests/StormWarn.Tests --no-build
