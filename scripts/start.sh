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
# 001 reads its connection strings from My.Settings: the adapters' application setting from
# SupplySupervisor.exe.config, ConfigConnectionString from the user.config that Mono's settings provider
# keeps under $XDG_DATA_HOME/SupplySupervisor/SupplySupervisor.exe_Url_<sha1 of the exe's file URL>/.
# Both are pointed at the local stand-in; the other user settings stay as the program saved them.
if [ "$1" = supplysupervisor ]; then
    python3 - "$(pwd)/$exe" "Data Source=127.0.0.1,${SQL_PORT:-1433};Initial Catalog=MC2_SUPPLYWATCH;User ID=sa;Password=standin" <<'PY' || exit 1
import hashlib, os, re, sys, xml.etree.ElementTree as ET
exe, conn = sys.argv[1], sys.argv[2]
sec, sysasm = "Supply_Supervisor.My.MySettings", "System, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b77a5c561934e089"
def esc(v): return v.replace("&", "&amp;").replace("<", "&lt;").replace("\"", "&quot;")
# exe.config as the build wrote it, plus the application setting (replaced on every start)
cfg = exe + ".config"
text = re.sub(r"\s*<!-- start.sh -->.*?<!-- /start.sh -->", "", open(cfg, encoding="utf-8").read(), flags=re.S)
text = text.replace("<configuration>", "<configuration>\n  <!-- start.sh --><configSections><sectionGroup name=\"applicationSettings\" "
    f"type=\"System.Configuration.ApplicationSettingsGroup, {sysasm}\"><section name=\"{sec}\" "
    f"type=\"System.Configuration.ClientSettingsSection, {sysasm}\" requirePermission=\"false\" /></sectionGroup></configSections>"
    f"<applicationSettings><{sec}><setting name=\"MC2_SUPPLYWATCHConnectionString\" serializeAs=\"String\"><value>{esc(conn)}</value>"
    f"</setting></{sec}></applicationSettings><!-- /start.sh -->", 1)
open(cfg, "w", encoding="utf-8").write(text)
# user.config: ConfigConnectionString
url = "file://" + os.path.abspath(exe)
base = os.environ.get("XDG_DATA_HOME") or os.path.expanduser("~/.local/share")
path = os.path.join(base, "SupplySupervisor", "SupplySupervisor.exe_Url_" + hashlib.sha1(url.encode()).hexdigest(), "user.config")
if os.path.exists(path):
    root = ET.parse(path).getroot()
else:
    root = ET.Element("configuration")
    group = ET.SubElement(ET.SubElement(root, "configSections"), "sectionGroup", name="userSettings",
                          type=f"System.Configuration.UserSettingsGroup, {sysasm}")
    ET.SubElement(group, "section", name=sec, type=f"System.Configuration.ClientSettingsSection, {sysasm}",
                  allowExeDefinition="MachineToLocalUser", requirePermission="false")
settings = root.find("userSettings") if root.find("userSettings") is not None else ET.SubElement(root, "userSettings")
section = settings.find(sec) if settings.find(sec) is not None else ET.SubElement(settings, sec)
setting = section.find("setting[@name='ConfigConnectionString']")
if setting is None:
    setting = ET.SubElement(section, "setting", name="ConfigConnectionString", serializeAs="String")
value = setting.find("value") if setting.find("value") is not None else ET.SubElement(setting, "value")
value.text = conn
os.makedirs(os.path.dirname(path), exist_ok=True)
ET.ElementTree(root).write(path, encoding="utf-8", xml_declaration=True)
PY
fi
export MONO_IOMAP=all
if [ -n "${DISPLAY:-}" ]; then
    exec mono "$exe"
else
    exec xvfb-run -a -s "-screen 0 1280x1024x24" mono "$exe"
fi
