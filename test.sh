#!/usr/bin/env bash
# Builds everything and runs the tests under Mono, on a virtual display, with a settings profile
# of their own (the real user profile is left alone).
set -euo pipefail
cd "$(dirname "$0")"
profile=$(mktemp -d)
trap 'rm -rf "$profile"' EXIT
export LANG=fr_FR.UTF-8 MONO_IOMAP=all XDG_DATA_HOME="$profile/data" XDG_CONFIG_HOME="$profile/config"
mkdir -p "$XDG_CONFIG_HOME"
echo "XDG_DESKTOP_DIR=\"$profile/Desktop\"" > "$XDG_CONFIG_HOME/user-dirs.dirs"
timeout 1500 xvfb-run -a -s "-screen 0 1280x1024x24" dotnet test tests/SlipChecks.Tests "$@"
