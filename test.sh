#!/usr/bin/env bash
# Builds every project of Suite.sln, then runs every test assembly (tests/*/bin/Debug/net48/*.Tests.dll)
# with the xunit console runner under Mono and Xvfb. The last line is "N passed, N failed".
set -uo pipefail
cd "$(dirname "$0")"
export MONO_IOMAP=all
# The password of the single-session tokens (010, 011) is a setting of the machine.
export SINGLE_SESSION_TOKEN_KEY="${SINGLE_SESSION_TOKEN_KEY:-YOUR_TOKEN_SECRET_KEY_PLACEHOLDER}"
if ! dotnet build Suite.sln -nologo -v:q -p:WarningLevel=0 -clp:ErrorsOnly; then
    echo "build failed"
    echo "0 passed, 1 failed"
    exit 1
fi
packages=$(dotnet nuget locals global-packages -l | sed 's/^global-packages: //')
runner="$packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe"
rm -rf TestResults && mkdir -p TestResults
# One X server (Xvfb) for the whole run, each test assembly in its own runner process.
export runner
xvfb-run -a -n $((200 + RANDOM % 500)) -s "-screen 0 1280x1024x24" bash -c '
for dll in tests/*/bin/Debug/net48/*.Tests.dll; do
    name=$(basename "$dll" .dll)
    timeout 1200 mono "$runner" "$dll" -noappdomain -xml "TestResults/$name.xml"
    # A busy machine can make the first X connection fail; such an assembly runs once more.
    if grep -q "Could not open display" "TestResults/$name.xml" 2>/dev/null; then
        timeout 1200 mono "$runner" "$dll" -noappdomain -xml "TestResults/$name.xml"
    fi
done'
python3 - <<'PY'
import glob, os, sys, xml.etree.ElementTree as ET
passed = failed = 0
for dll in glob.glob("tests/*/bin/Debug/net48/*.Tests.dll"):
    path = "TestResults/%s.xml" % os.path.basename(dll)[:-4]
    try:
        for a in ET.parse(path).getroot().iter("assembly"):
            passed += int(a.get("passed"))
            failed += int(a.get("failed")) + int(a.get("errors"))
    except Exception:
        print("no results from", dll)
        failed += 1
print("%d passed, %d failed" % (passed, failed))
sys.exit(1 if failed else 0)
PY
