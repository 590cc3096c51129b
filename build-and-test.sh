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
# The program reads and writes US dates and dollar amounts: it runs in the en-US culture.
# Mono's finalizers can throw once the run is over, so the results file, not the runner's
# exit code, says whether the tests passed.
(cd "$out" && LANG=en_US.UTF-8 MONO_IOMAP=all xvfb-run -a mono xunit.console.exe WorkTools.Tests.dll -noshadow -noappdomain -parallel none -xml results.xml) || true
python3 - "$out/results.xml" <<'PY'
import sys, xml.etree.ElementTree as ET
a = ET.parse(sys.argv[1]).getroot().find("assembly")
failed = int(a.get('failed')) + int(a.get('errors'))
print(f"{a.get('passed')} passed, {failed} failed")
sys.exit(1 if failed or a.get('passed') == '0' else 0)
PY
