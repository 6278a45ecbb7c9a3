#!/usr/bin/env bash
# Installs what the program needs, builds it and then, by the first argument:
#   test   runs the tests;   anything else (or none) starts the program.
set -eo pipefail
cd "$(dirname "$0")"

need=""
command -v mono >/dev/null || need=1
[ -f /usr/lib/mono/4.5/System.Windows.Forms.dll ] || need=1
command -v xvfb-run >/dev/null || need=1
[ -f /usr/share/ppd/cups-pdf/CUPS-PDF_opt.ppd ] || need=1
if [ -n "$need" ]; then
    apt-get update -qq
    DEBIAN_FRONTEND=noninteractive apt-get install -y -qq mono-devel libmono-system-windows-forms4.0-cil xvfb xauth cups printer-driver-cups-pdf >/dev/null
fi

# Printing needs a printer: a PDF queue of CUPS stands in for it.
running() { [ "$(lpstat -r 2>/dev/null)" = "scheduler is running" ]; }
running || cupsd
for i in $(seq 30); do running && break; sleep 0.5; done
lpstat -p PDF >/dev/null 2>&1 || lpadmin -p PDF -v cups-pdf:/ -E -P /usr/share/ppd/cups-pdf/CUPS-PDF_opt.ppd
lpadmin -d PDF

export LANG=es_MX.UTF-8 MONO_IOMAP=all
if [ "$1" = test ]; then
    dotnet build tests/JALTAVO.Tests.vbproj -nologo -v q
    cd tests/bin/Debug
    xvfb-run -a mono "${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe" JALTAVO.Tests.dll -parallel none
else
    dotnet build src/JALTAVO.vbproj -nologo -v q
    cd src/bin/Debug
    if [ -n "$DISPLAY" ]; then mono JALTAVO.exe; else xvfb-run -a mono JALTAVO.exe; fi
fi
