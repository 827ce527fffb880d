#!/bin/bash
# Builds everything and runs the tests under Xvfb, in the German culture the program expects.
set -e
cd "$(dirname "$0")"
./build.sh
export LANG=de_DE.UTF-8
export PATH="$PWD/stubs/xdg-open:$PATH"
stubs/pdf-drucker/einrichten.sh
RUNNER=$(ls ~/.nuget/packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe)
set +e
xvfb-run -a -s "-screen 0 1920x1080x24" bash -c 'openbox & mono "$0" bin/tests/EltaTor.Tests.dll -noshadow -parallel none -xml bin/tests/ergebnis.xml "$@"' "$RUNNER" "$@"
rc=$?
set -e
if [ -f bin/tests/ergebnis.xml ]; then
  python3 - <<'PY'
import xml.etree.ElementTree as ET
a = ET.parse("bin/tests/ergebnis.xml").getroot().find("assembly")
print("Tests: %s passed, %s failed" % (a.get("passed"), int(a.get("failed")) + int(a.get("errors", "0"))))
PY
fi
exit $rc
