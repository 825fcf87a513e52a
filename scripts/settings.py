#!/usr/bin/env python3
"""Writes settings of a program's My.Settings where Mono's settings provider reads them:
   scripts/settings.py EXE GROUP user:NAME=VALUE ... app:NAME=VALUE ...
GROUP is the settings class (e.g. BRAMEVIO.My.MySettings).
user: values go into the local user.config, which Mono reads last:
      $XDG_DATA_HOME (~/.local/share)/<company>/<exe name>_Url_<sha1 of file://EXE>/user.config.
      Mono saves roaming settings (SettingsManageability.Roaming) to ~/.config/... but does not read them
      back, so the saved roaming values are copied into the local file first and survive a restart.
app:  values go into EXE.config (applicationSettings, and connectionStrings for connection strings).
The company folder is the assembly's company, which the SDK sets to the assembly name."""
import hashlib, os, sys
import xml.etree.ElementTree as ET

exe, group, pairs = os.path.abspath(sys.argv[1]), sys.argv[2], sys.argv[3:]
name = os.path.basename(exe)
folder = "%s_Url_%s" % (name, hashlib.sha1(("file://" + exe).encode()).hexdigest())
company = os.path.splitext(name)[0]
data = os.environ.get("XDG_DATA_HOME") or os.path.expanduser("~/.local/share")
conf = os.environ.get("XDG_CONFIG_HOME") or os.path.expanduser("~/.config")
SECTION = "System.Configuration.%s, System, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b77a5c561934e089"


def load(path, root_tag="configuration"):
    try:
        return ET.parse(path).getroot()
    except (OSError, ET.ParseError):
        return ET.Element(root_tag)


def section(root, group_name, group_type):
    sections = root.find("configSections")
    if sections is None:
        sections = ET.Element("configSections")
        root.insert(0, sections)
    decl = sections.find("sectionGroup[@name='%s']" % group_name)
    if decl is None:
        decl = ET.SubElement(sections, "sectionGroup", name=group_name, type=SECTION % group_type)
    if decl.find("section[@name='%s']" % group) is None:
        ET.SubElement(decl, "section", name=group, type=SECTION % "ClientSettingsSection", requirePermission="false")
    holder = root.find(group_name)
    if holder is None:
        holder = ET.SubElement(root, group_name)
    settings = holder.find(group)
    if settings is None:
        settings = ET.SubElement(holder, group)
    return settings


def put(settings, key, value):
    node = settings.find("setting[@name='%s']" % key)
    if node is None:
        node = ET.SubElement(settings, "setting", name=key, serializeAs="String")
    val = node.find("value")
    if val is None:
        val = ET.SubElement(node, "value")
    val.text = value


def save(root, path):
    os.makedirs(os.path.dirname(path), exist_ok=True)
    ET.ElementTree(root).write(path, encoding="utf-8", xml_declaration=True)


local_path = os.path.join(data, company, folder, "user.config")
local = load(local_path)
user = section(local, "userSettings", "UserSettingsGroup")
roaming = load(os.path.join(conf, company, folder, "user.config")).find("userSettings/" + group)
for node in (roaming if roaming is not None else []):
    if node.find("value") is not None:
        put(user, node.get("name"), node.find("value").text or "")

exe_config = load(exe + ".config")
app = None
for pair in pairs:
    scope, _, rest = pair.partition(":")
    key, _, value = rest.partition("=")
    if scope == "user":
        put(user, key, value)
    else:
        app = app if app is not None else section(exe_config, "applicationSettings", "ApplicationSettingsGroup")
        put(app, key, value)
        strings = exe_config.find("connectionStrings")
        if strings is None:
            strings = ET.SubElement(exe_config, "connectionStrings")
        entry = strings.find("add[@name='%s.%s']" % (group, key))
        if entry is None:
            entry = ET.SubElement(strings, "add", name="%s.%s" % (group, key))
        entry.set("connectionString", value)
save(local, local_path)
if app is not None:
    save(exe_config, exe + ".config")
