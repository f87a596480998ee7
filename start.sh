#!/usr/bin/env bash
# Installs what is missing (mono-complete, xvfb), builds and starts the program (under Xvfb without a display).
set -euo pipefail
cd "$(dirname "$0")"
if ! command -v mono >/dev/null || ! command -v xvfb-run >/dev/null || [ ! -f /usr/lib/mono/4.5/Mono.Data.Sqlite.dll ]; then
  apt-get update -qq && DEBIAN_FRONTEND=noninteractive apt-get install -y -qq mono-complete xvfb
fi
dotnet build src/galdelix.vbproj -nologo -v q
if [ -n "${DISPLAY:-}" ]; then mono src/bin/Debug/net48/galdelix.exe; else xvfb-run -a mono src/bin/Debug/net48/galdelix.exe; fi
