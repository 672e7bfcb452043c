#!/usr/bin/env bash
# Builds the program and the tests, runs the tests under Mono on the X display in $DISPLAY
# (start one with `Xvfb :99 &` and DISPLAY=:99 if there is none) in the program's Turkish culture
# (LANG=tr_TR.UTF-8, as stubs/baslat.sh starts it), prints "N passed, N failed".
set -eu
cd "$(dirname "$0")"
dotnet build Tests.vbproj -v q -nologo
pkgs=$(dotnet nuget locals global-packages -l | sed 's/^global-packages: //')
rc=0
LANG=tr_TR.UTF-8 MONO_IOMAP=all mono "$pkgs/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe" bin/Debug/Tests.dll -noshadow -xml bin/results.xml "$@" || rc=$?
python3 - <<'PY'
import xml.etree.ElementTree as ET
a = ET.parse("bin/results.xml").getroot().find("assembly")
print(f"{a.get('passed')} passed, {a.get('failed')} failed, {a.get('skipped')} skipped")
PY
exit $rc
