#!/usr/bin/env bash
# FlagScholar under Mono on Debian.
#   bash run.sh test    installs what is missing, builds, runs the tests
#   bash run.sh start   installs what is missing, builds, starts the program
# The start and test commands put the stand-ins of stubs/ in place (see README.md).
set -euo pipefail
cd "$(dirname "$0")"
need=""
for p in mono-devel libmono-system-windows-forms4.0-cil libmono-system-xml-linq4.0-cil libgdiplus xvfb xauth openbox fonts-dejavu-core; do
    dpkg -s "$p" >/dev/null 2>&1 || need="$need $p"
done
if [ -n "$need" ]; then
    apt-get update -qq
    DEBIAN_FRONTEND=noninteractive apt-get install -y -qq $need >/dev/null
fi
export PATH="$PWD/stubs/bin:$PATH" MONO_IOMAP=all
project=src/FlagScholar.vbproj
[ "${1:-start}" = test ] && project=tests/FlagScholar.Tests.vbproj
dotnet build -nologo -v q "$project"
out=$(dirname "$project")/bin/Debug/net48
gcc -shared -fPIC -o "$out/libwin32stub.so" stubs/win32/win32stub.c
if [ "${1:-start}" = test ]; then
    runner=~/.nuget/packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe
    # Mono's libgdiplus now and then aborts on a corrupted heap, or hangs in its crash reporter:
    # a run that ends without the runner's summary is run once more; a hung one is killed, as its
    # crash reporter may not heed the first signal.
    for try in 1 2; do
        export HOME=$(mktemp -d)
        xvfb-run -a -s "-screen 0 1280x1024x24" timeout -k 30 300 mono "$runner" \
            "$out/FlagScholar.Tests.dll" -noshadow -parallel none ${XUNIT_ARGS:-} | tee "$HOME/xunit.log" || true
        grep -q "TEST EXECUTION SUMMARY" "$HOME/xunit.log" && break
    done
    awk '/^=== TEST EXECUTION SUMMARY ===/{s=1} s && /Total:/{gsub(",","");for(i=1;i<=NF;i++){if($i=="Failed:")f+=$(i+1);if($i=="Errors:")f+=$(i+1);if($i=="Total:")t+=$(i+1);if($i=="Skipped:")k+=$(i+1)}} END{printf "%d passed, %d failed\n", t-f-k, f; exit (f>0||t==0)}' "$HOME/xunit.log"
elif [ -n "${DISPLAY:-}" ]; then
    mono "$out/FlagScholar.exe"
else
    # a window manager, so that the forms are activated as on a desktop
    xvfb-run -a -s "-screen 0 1280x1024x24" sh -c "openbox & mono '$out/FlagScholar.exe'"
fi
