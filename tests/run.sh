#!/usr/bin/env bash
# Installs what is missing (Debian's Mono, Windows Forms, Xvfb, and CUPS with its PDF printer, which
# Mono's print preview needs), builds the program and its tests, and runs every test under Xvfb.
# Ends with the runner's summary line.
set -euo pipefail
cd "$(dirname "$0")/.."

need=()
for pkg in mono-devel libmono-system-windows-forms4.0-cil xvfb xauth cups printer-driver-cups-pdf; do
  dpkg -s "$pkg" >/dev/null 2>&1 || need+=("$pkg")
done
if [ ${#need[@]} -gt 0 ]; then
  apt-get update
  DEBIAN_FRONTEND=noninteractive apt-get install -y "${need[@]}"
fi

# Mono renders a print preview only for a valid printer: the PDF printer stands in for a device.
lpstat -r 2>/dev/null | grep -q "scheduler is running" || { /usr/sbin/cupsd; sleep 2; }
lpstat -p PDF >/dev/null 2>&1 || lpadmin -p PDF -v cups-pdf:/ -E -m lsb/usr/cups-pdf/CUPS-PDF_opt.ppd
lpstat -d 2>/dev/null | grep -q PDF || lpadmin -d PDF

dotnet build tests/RENRETOR.Tests.vbproj
# Mono keeps the registry under $HOME/.mono/registry: the tests get a HOME of their own.
home=$(mktemp -d)
trap 'rm -rf "$home"' EXIT
HOME="$home" MONO_IOMAP=all timeout 1800 xvfb-run -a -s "-screen 0 1280x1024x24" \
  mono tests/bin/Debug/net48/xunit.console.exe tests/bin/Debug/net48/RENRETOR.Tests.dll -noshadow "$@"
