#!/usr/bin/env bash
# Starts one of the two programs under Mono on an Xvfb display (or on $DISPLAY when one is set):
#   scripts/start.sh bramevio | supplysupervisor
set -uo pipefail
cd "$(dirname "$0")/.."
case "${1:-}" in
  bramevio)         exe=003_BRAMEVIO/src/bin/Debug/net48/BRAMEVIO.exe ;;
  supplysupervisor) exe=001_SupplySupervisor/src/bin/Debug/net48/SupplySupervisor.exe ;;
  *) echo "usage: $0 bramevio|supplysupervisor"; exit 2 ;;
esac
dotnet build SupplyMonitor.sln -c Debug -nologo -v q || exit 1
scripts/services.sh start || exit 1
export MONO_IOMAP=all
if [ -n "${DISPLAY:-}" ]; then
    exec mono "$exe"
else
    exec xvfb-run -a -s "-screen 0 1280x1024x24" mono "$exe"
fi
