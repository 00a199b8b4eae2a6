#!/usr/bin/env bash
# Installs what a fresh Debian machine lacks, builds the program and runs its tests under Xvfb.
set -euo pipefail
cd "$(dirname "$0")"
sudo=$([ "$(id -u)" = 0 ] || echo sudo)
pkgs=""
command -v mono >/dev/null || pkgs+=" mono-complete"
[ -e /usr/lib/mono/4.5/Mono.Data.Sqlite.dll ] || pkgs+=" libmono-sqlite4.0-cil"
command -v xvfb-run >/dev/null || pkgs+=" xvfb xauth"
command -v xdotool >/dev/null || pkgs+=" xdotool"
command -v npm >/dev/null || pkgs+=" npm"  # for start.sh, which fetches the word list
if [ -n "$pkgs" ]; then
  $sudo apt-get update
  DEBIAN_FRONTEND=noninteractive $sudo apt-get install -y --no-install-recommends $pkgs
fi
dotnet build tests/SOWPODSScrabbleDictionary.Tests.vbproj -c Release
out=tests/bin/Release/net48
# The runner sits beside the program, so that Application.StartupPath finds help.rtf there.
cp "$(dotnet nuget locals global-packages -l | sed 's/^global-packages: //')"xunit.runner.console/2.9.3/tools/net472/* "$out"/
MONO_IOMAP=all xvfb-run -a -s "-screen 0 1280x1024x24" mono "$out/xunit.console.exe" "$out/SOWPODSScrabbleDictionary.Tests.dll" -noappdomain
