#!/usr/bin/env bash
# The test command: starts MariaDB on 127.0.0.1 and loads the schema, builds everything, then runs the
# xunit tests under Mono inside Xvfb. Prints a closing 'N passed, N failed' line; exits non-zero on failure.
set -euo pipefail
cd "$(dirname "$0")/.."
bash database/server.sh
if [ -f database/load.sh ]; then bash database/load.sh; fi
dotnet build Falcon_Cad.slnx -nologo -clp:ErrorsOnly
export MONO_IOMAP=all
runner=$(ls -d "${NUGET_PACKAGES:-$HOME/.nuget/packages}"/xunit.runner.console/2.9.3/tools/net4*/ | tail -n 1)
xml=$(mktemp)
set +e
xvfb-run -a mono "$runner/xunit.console.exe" tests/bin/Debug/Falcon_Tests.dll -noshadow -noappdomain -xml "$xml"
set -e
# The verdict comes from the results file: Mono's WinForms can crash in a finalizer while the process exits,
# after every result is written, which changes the exit code but not the results.
python3 - "$xml" <<'PY'
import sys, xml.etree.ElementTree as ET
a = ET.parse(sys.argv[1]).getroot().find('assembly')
passed, failed = int(a.get('passed')), int(a.get('failed')) + int(a.get('errors', 0))
print(f"{passed} passed, {failed} failed, {int(a.get('skipped'))} skipped")
sys.exit(0 if failed == 0 and passed > 0 else 1)
PY
