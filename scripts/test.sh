#!/usr/bin/env bash
# Builds the solution, starts the services the tests need and runs every test class under Mono (net48
# xunit console runner, one process per class) on one Xvfb display. Ends with one line "N passed, N failed".
# Mono 6.8's libgdiplus can crash natively when the finalizer thread frees a font while the UI thread
# draws (a double free in fontconfig); a class whose runner dies that way, without results, runs once more.
set -uo pipefail
cd "$(dirname "$0")/.."
dotnet build SupplyMonitor.sln -c Debug -nologo -v q || exit 1
scripts/services.sh start --fresh || exit 1
export MONO_IOMAP=all
results=$(mktemp -d)
if [ -z "${DISPLAY:-}" ]; then
    Xvfb -displayfd 3 -screen 0 1280x1024x24 -nolisten tcp 3>"$results/display" 2>/dev/null &
    xvfb=$!
    for _ in $(seq 100); do [ -s "$results/display" ] && break; sleep 0.1; done
    export DISPLAY=":$(cat "$results/display")"
fi
status=0
missing=0
for proj in tests/*/; do
    name=$(basename "$proj")
    for class in $(grep -l "<Fact" "$proj"*.vb | xargs sed -n 's/^Public Class \([A-Za-z0-9_]*\).*/\1/p'); do
        out="$results/$name.$class.xml"
        # each class starts as on a new machine: what an earlier class saved is not read
        export XDG_CONFIG_HOME="$results/$name.$class/config" XDG_DATA_HOME="$results/$name.$class/data"
        for try in 1 2; do
            (cd "$proj/bin/Debug/net48" && timeout -k 10 300 mono xunit.console.exe "$name.dll" -class "$name.$class" \
                -parallel none -noshadow -nologo -xml "$out") && break
            [ -s "$out" ] && { status=1; break; }
            echo "$name.$class: the runner ended without results (try $try)"
        done
        [ -s "$out" ] || { status=1; missing=$((missing + 1)); }
    done
done
[ -n "${xvfb:-}" ] && kill "$xvfb"
python3 - "$results" "$missing" <<'PY' || status=1
import sys, glob, xml.etree.ElementTree as ET
p = f = 0
for x in glob.glob(sys.argv[1] + "/*.xml"):
    for a in ET.parse(x).getroot().iter("assembly"):
        p += int(a.get("passed", 0)); f += int(a.get("failed", 0)) + int(a.get("errors", 0))
f += int(sys.argv[2])   # a class whose runner gave no results counts as one failure
print(f"{p} passed, {f} failed")
sys.exit(1 if f or not p else 0)
PY
exit $status
