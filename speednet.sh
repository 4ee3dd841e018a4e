#!/bin/bash
# Speednet bauen und alle Tests ausführen (./speednet.sh test) oder Speednet starten (./speednet.sh start).
# Installiert, was fehlt: Mono, Xvfb und CUPS mit einem PDF-Drucker (Debian-Pakete), NuGet-Pakete per restore.
set -e
cd "$(dirname "$0")"
fehlend=$(for p in mono-complete xvfb cups printer-driver-cups-pdf; do dpkg -s $p >/dev/null 2>&1 || echo $p; done)
if [ -n "$fehlend" ]; then
    apt-get update -qq
    DEBIAN_FRONTEND=noninteractive apt-get install -y -qq $fehlend >/dev/null
fi
pgrep -x cupsd >/dev/null || cupsd
for i in $(seq 20); do lpstat -r >/dev/null 2>&1 && break; sleep 0.5; done
lpstat -p PDF >/dev/null 2>&1 || lpadmin -p PDF -E -v cups-pdf:/ -P /usr/share/ppd/cups-pdf/CUPS-PDF_opt.ppd 2>/dev/null
lpadmin -d PDF
export PATH="$PWD/stubs:$PATH" MONO_IOMAP=all
if [ -z "$DISPLAY" ]; then
    Xvfb :97 -screen 0 1280x800x24 >/dev/null 2>&1 &
    export DISPLAY=:97
    sleep 1
fi
case "$1" in
test)
    dotnet build tests -v q -nologo
    export XDG_DATA_HOME=$(mktemp -d)   # eigene My.Settings für die Tests
    rm -f TestResult.xml
    mono "${NUGET_PACKAGES:-$HOME/.nuget/packages}/nunit.consolerunner/3.16.3/tools/nunit3-console.exe" tests/bin/Debug/net48/Speednet.Tests.dll --noheader --workers=0 || status=$?
    grep -o '<test-run [^>]*' TestResult.xml | sed 's/.* passed="\([0-9]*\)" failed="\([0-9]*\)".*/\1 passed, \2 failed/'
    exit ${status:-0} ;;
start)
    dotnet build src -v q -nologo
    exec mono src/bin/Debug/net48/Speednet.exe ;;
*)
    echo "Aufruf: $0 test|start" >&2; exit 2 ;;
esac
