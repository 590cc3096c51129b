#!/usr/bin/env bash
# Builds the control library, the stand-ins, the program and the installer stand-in, then runs
# the xunit tests under Mono on a virtual screen. Last line: "N passed, N failed".
set -euo pipefail
cd "$(dirname "$0")"
dotnet build stubs/Installer/Installer.vbproj -nologo -v q
dotnet build tests/WorkTools.Tests.vbproj -nologo -v q
out=tests/bin/Debug
cp ~/.nuget/packages/xunit.runner.console/2.9.3/tools/net48/* "$out"/
rm -f "$out/results.xml"
set +e
(cd "$out" && MONO_IOMAP=all xvfb-run -a mono xunit.console.exe WorkTools.Tests.dll -noshadow -parallel none -xml results.xml)
rc=$?
set -e
python3 - "$out/results.xml" <<'PY'
import sys, xml.etree.ElementTree as ET
a = ET.parse(sys.argv[1]).getroot().find("assembly")
print(f"{a.get('passed')} passed, {int(a.get('failed')) + int(a.get('errors'))} failed")
PY
exit $rc
