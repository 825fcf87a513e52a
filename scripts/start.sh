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
# the program's own settings point at the local SQL Server stand-in (see scripts/settings.py)
cs="Data Source=127.0.0.1,${SQL_PORT:-1433};Initial Catalog=MC2_SUPPLYWATCH;User ID=sa;Password=standin"
case "$1" in
  bramevio) python3 scripts/settings.py "$exe" BRAMEVIO.My.MySettings \
                "user:ConfigConnectionString=$cs" "app:BRAMEVIOConnectionString=$cs" || exit 1 ;;
  supplysupervisor) python3 scripts/settings.py "$exe" Supply_Supervisor.My.MySettings \
                "user:ConfigConnectionString=$cs" "app:MC2_SUPPLYWATCHConnectionString=$cs" || exit 1 ;;
esac
export MONO_IOMAP=all
if [ -n "${DISPLAY:-}" ]; then
    exec mono "$exe"
else
    exec xvfb-run -a -s "-screen 0 1280x1024x24" mono "$exe"
fi
