#!/usr/bin/env bash
# Builds the program and its tests, loads a fresh database, starts the SQL Server stand-in and
# runs the tests under Xvfb. Ends with a line "N passed, N failed".
set -euo pipefail
cd "$(dirname "$0")/.."
dotnet build tests/LanveDex.Tests -nologo -v q
bash db/setup.sh --reset
bash stubs/SqlServer/start.sh
out=tests/LanveDex.Tests/bin/Debug/net48
rm -f "$out/results.xml"
MONO_IOMAP=all xvfb-run -a -s "-screen 0 1280x1024x24" \
  mono "$out/xunit.console.exe" "$out/LanveDex.Tests.dll" -parallel none -maxthreads 1 -noappdomain -xml "$out/results.xml" || true
python3 - "$out/results.xml" <<'PY'
import sys, xml.etree.ElementTree as ET
try:
    a = ET.parse(sys.argv[1]).getroot().find("assembly")
    passed, failed = int(a.get("passed")), int(a.get("failed")) + int(a.get("errors", 0))
except Exception as e:
    print("no test results:", e)
    passed, failed = 0, 1
print(f"{passed} passed, {failed} failed")
sys.exit(1 if failed or not passed else 0)
PY
