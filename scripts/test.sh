#!/usr/bin/env bash
# Builds the solution, starts the services the tests need and runs every test project under Mono
# (net48 xunit console runner) on an Xvfb display. Ends with one line "N passed, N failed".
set -uo pipefail
cd "$(dirname "$0")/.."
dotnet build SupplyMonitor.sln -c Debug -nologo -v q || exit 1
scripts/services.sh start --fresh || exit 1
export MONO_IOMAP=all
results=$(mktemp -d)
status=0
for dll in tests/*/bin/Debug/net48/*.Tests.dll; do
    dir=$(dirname "$dll")
    name=$(basename "$dll" .dll)
    (cd "$dir" && timeout 3600 xvfb-run -a -s "-screen 0 1280x1024x24" \
        mono xunit.console.exe "$name.dll" -parallel none -noshadow -xml "$results/$name.xml") || status=1
done
python3 - "$results" <<'PY' || status=1
import sys, glob, xml.etree.ElementTree as ET
p = f = 0
for x in glob.glob(sys.argv[1] + "/*.xml"):
    for a in ET.parse(x).getroot().iter("assembly"):
        p += int(a.get("passed", 0)); f += int(a.get("failed", 0)) + int(a.get("errors", 0))
print(f"{p} passed, {f} failed")
sys.exit(1 if f or not p else 0)
PY
exit $status
