#!/usr/bin/env bash
# Installs what is missing (Debian's Mono, Windows Forms and Xvfb), builds the program and its
# tests, and runs every test under Xvfb. Ends with the runner's summary line.
set -euo pipefail
cd "$(dirname "$0")/.."

need=()
for pkg in mono-devel libmono-system-windows-forms4.0-cil xvfb xauth; do
  dpkg -s "$pkg" >/dev/null 2>&1 || need+=("$pkg")
done
if [ ${#need[@]} -gt 0 ]; then
  apt-get update
  DEBIAN_FRONTEND=noninteractive apt-get install -y "${need[@]}"
fi

dotnet build tests/RENRETOR.Tests.vbproj
# Mono keeps the registry under $HOME/.mono/registry: the tests get a HOME of their own.
home=$(mktemp -d)
trap 'rm -rf "$home"' EXIT
HOME="$home" MONO_IOMAP=all xvfb-run -a -s "-screen 0 1280x1024x24" \
  mono tests/bin/Debug/net48/xunit.console.exe tests/bin/Debug/net48/RENRETOR.Tests.dll -noshadow "$@"
