#!/bin/bash
# Builds the program and its tests, runs the tests under Mono (and Xvfb where there is no
# display), and prints "N passed, N failed".
set -o pipefail
cd "$(dirname "$0")/.."
dotnet build tests/Tests.vbproj -nologo -v q || exit 1
out=tests/bin/Debug/net48
runner=$(ls -d ~/.nuget/packages/xunit.runner.console/2.9.3/tools/net48)/xunit.console.exe
export MONO_IOMAP=all
run() { if [ -z "$DISPLAY" ]; then xvfb-run -a -s "-screen 0 1280x1024x24" "$@"; else "$@"; fi; }
run mono "$runner" "$out/Tests.dll" -xml /tmp/stt-tests.xml -noshadow -parallel none | tee /tmp/stt-tests.log
rc=$?
python3 - <<'PY'
import xml.etree.ElementTree as E
a = E.parse("/tmp/stt-tests.xml").getroot().find("assembly")
print(f"{a.get('passed')} passed, {int(a.get('failed')) + int(a.get('errors', 0))} failed")
PY
exit $rc
