#!/usr/bin/env bash
# Builds everything and runs the tests under Mono, on a virtual display of their own, with a
# settings profile of their own (the real user profile is left alone).
set -euo pipefail
cd "$(dirname "$0")"
profile=$(mktemp -d)
Xvfb -displayfd 3 -screen 0 1280x1024x24 -nolisten tcp 3> "$profile/display" 2> /dev/null &
xvfb=$!
trap 'kill $xvfb 2> /dev/null; rm -rf "$profile"' EXIT
for _ in $(seq 100); do [ -s "$profile/display" ] && break; sleep 0.1; done
export DISPLAY=":$(cat "$profile/display")"
export DOTNET_CLI_UI_LANGUAGE=en LANG=fr_FR.UTF-8 MONO_IOMAP=all XDG_DATA_HOME="$profile/data" XDG_CONFIG_HOME="$profile/config"
mkdir -p "$XDG_CONFIG_HOME"
echo "XDG_DESKTOP_DIR=\"$profile/Desktop\"" > "$XDG_CONFIG_HOME/user-dirs.dirs"
timeout 1500 dotnet test tests/SlipChecks.Tests "$@"
