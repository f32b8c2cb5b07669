#!/bin/bash
# ./fatica.sh test   builds Fatica and its tests and runs them under Mono and Xvfb
# ./fatica.sh start  builds Fatica and starts it under Mono on $DISPLAY (on Xvfb where there is none)
# Either first installs from Debian's packages what the machine lacks, and the stand-in PDF printer.
set -e
cd "$(dirname "$0")"
need=""
for p in mono-runtime mono-devel libmono-system-windows-forms4.0-cil libmono-system-data4.0-cil \
         libmono-system-data-datasetextensions4.0-cil xvfb xauth fonts-urw-base35; do
    dpkg -s "$p" >/dev/null 2>&1 || need="$need $p"
done
if [ -n "$need" ]; then apt-get update && DEBIAN_FRONTEND=noninteractive apt-get install -y $need; fi
bash stubs/stampante-pdf.sh
# Mono takes the culture from LANG: the program reads decimals with a comma, as its users write them.
export MONO_IOMAP=all
# The stand-in for the forms' "Microsoft Sans Serif", so that the small buttons show their captions.
export FONTCONFIG_FILE="$PWD/stubs/fonts.conf"
case "$1" in
test)
    dotnet build tests/Fatica.Tests -c Release
    runner="$(dotnet nuget locals global-packages --list | sed 's/^[^:]*: *//')/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe"
    set -o pipefail
    LANG=it_IT.UTF-8 xvfb-run -a mono "$runner" tests/Fatica.Tests/bin/Release/net48/Fatica.Tests.dll -noshadow -parallel none 2>&1 \
        | grep -v "Gtk-WARNING\|fallback 'C' locale" | tee /tmp/fatica-tests.log
    sed -n 's/.*Total: \([0-9]*\), Errors: \([0-9]*\), Failed: \([0-9]*\), Skipped: \([0-9]*\).*/\1 \2 \3 \4/p' /tmp/fatica-tests.log |
        { read -r t e f s; echo "tests: $((t - e - f - s)) passed, $((e + f)) failed, $s skipped"; }
    ;;
start)
    dotnet build src -c Release
    if [ -z "$DISPLAY" ]; then
        LANG=it_IT.UTF-8 exec xvfb-run -a -s "-screen 0 1280x1024x24" mono src/bin/Release/net48/Fatica.exe
    fi
    LANG=it_IT.UTF-8 exec mono src/bin/Release/net48/Fatica.exe
    ;;
*)
    echo "uso: $0 test|start" >&2
    exit 2
    ;;
esac
