#!/usr/bin/env python3
"""Writes settings of a program's My.Settings where Mono's settings provider reads them:
   scripts/settings.py EXE GROUP user:NAME=VALUE ... app:NAME=VALUE ...
GROUP is the settings class (e.g. BRAMEVIO.My.MySettings).
user: values go into the local user.config, which Mono reads last:
      $XDG_DATA_HOME (~/.local/share)/<company>/<exe name>_Url_<sha1 of file://EXE>/user.config.
      Mono saves a default it did not read from a file as an empty value and reads that back as "", so
      every user setting without a value gets its compiled default here (read from EXE through Mono's
      csharp), which Mono then saves as it is. Roaming values (~/.config/..., saved by builds with roaming
      settings, which Mono does not read back) are copied into the local file, and that file is removed:
      beside it Mono would drop the local file's section declaration on the next save.
app:  values go into EXE.config (applicationSettings, and connectionStrings for connection strings).
The company folder is the assembly's company, which the SDK sets to the assembly name."""
import hashlib, os, subprocess, sys
from xml.dom import minidom

exe, group, pairs = os.path.abspath(sys.argv[1]), sys.argv[2], sys.argv[3:]
name = os.path.basename(exe)
folder = "%s_Url_%s" % (name, hashlib.sha1(("file://" + exe).encode()).hexdigest())
company = os.path.splitext(name)[0]
data = os.environ.get("XDG_DATA_HOME") or os.path.expanduser("~/.local/share")
conf = os.environ.get("XDG_CONFIG_HOME") or os.path.expanduser("~/.config")
SECTION = "System.Configuration.%s, System, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b77a5c561934e089"


def load(path):
    try:
        return minidom.parse(path)
    except (OSError, Exception):
        return minidom.parseString("<configuration />")


def child(parent, tag, first=False, **attrs):
    for node in parent.childNodes:
        if node.nodeType == node.ELEMENT_NODE and node.tagName == tag and \
                all(node.getAttribute(k) == v for k, v in attrs.items() if k in ("name",)):
            return node
    node = parent.ownerDocument.createElement(tag)
    for k, v in attrs.items():
        node.setAttribute(k, v)
    if first and parent.firstChild is not None:
        parent.insertBefore(node, parent.firstChild)
    else:
        parent.appendChild(node)
    return node


def section(doc, group_name, group_type):
    root = doc.documentElement
    decl = child(child(root, "configSections", first=True), "sectionGroup", name=group_name, type=SECTION % group_type)
    child(decl, "section", name=group, type=SECTION % "ClientSettingsSection", requirePermission="false")
    return child(child(root, group_name), group)


def put(settings, key, value):
    node = child(settings, "setting", name=key, serializeAs="String")
    for old in list(node.childNodes):
        node.removeChild(old)
    node.appendChild(settings.ownerDocument.createElement("value")).appendChild(
        settings.ownerDocument.createTextNode(value))


def save(doc, path):
    os.makedirs(os.path.dirname(path), exist_ok=True)
    with open(path, "w", encoding="utf-8") as f:
        f.write(doc.toxml(encoding="utf-8").decode("utf-8"))


local_path = os.path.join(data, company, folder, "user.config")
def text_of(node):
    values = node.getElementsByTagName("value")
    return "".join(t.data for t in values[0].childNodes if t.nodeType == t.TEXT_NODE).strip() if values else ""


DEFAULTS = """foreach (var p in System.Reflection.Assembly.LoadFrom(@"%s").GetType("%s").GetProperties()) {
    var d = (System.Configuration.DefaultSettingValueAttribute) System.Attribute.GetCustomAttribute(p, typeof(System.Configuration.DefaultSettingValueAttribute));
    if (d != null && System.Attribute.IsDefined(p, typeof(System.Configuration.UserScopedSettingAttribute))) System.Console.Write(p.Name + "\\0" + d.Value + "\\0"); }"""
defaults = subprocess.run(["csharp", "-e", DEFAULTS % (exe, group)], capture_output=True, text=True, check=True).stdout.split("\0")

local = load(local_path)
user = section(local, "userSettings", "UserSettingsGroup")
roaming_path = os.path.join(conf, company, folder, "user.config")
for roaming in load(roaming_path).getElementsByTagName(group):
    for node in roaming.getElementsByTagName("setting"):
        if text_of(node):
            put(user, node.getAttribute("name"), text_of(node))
have = {node.getAttribute("name") for node in user.getElementsByTagName("setting") if text_of(node)}
for key, value in zip(defaults[0::2], defaults[1::2]):
    if key not in have:
        put(user, key, value)

exe_config = load(exe + ".config")
app = None
for pair in pairs:
    scope, _, rest = pair.partition(":")
    key, _, value = rest.partition("=")
    if scope == "user":
        put(user, key, value)
    else:
        app = app or section(exe_config, "applicationSettings", "ApplicationSettingsGroup")
        put(app, key, value)
        child(child(exe_config.documentElement, "connectionStrings"), "add", name="%s.%s" % (group, key)) \
            .setAttribute("connectionString", value)
save(local, local_path)
if os.path.exists(roaming_path):
    os.remove(roaming_path)
if app is not None:
    save(exe_config, exe + ".config")
