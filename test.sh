#!/usr/bin/env bash
# Builds src/, stubs/ and tests/ and runs all tests under Mono, inside xvfb-run, against the MariaDB
# database of tests/modReportes.Tests/App.config, in the users' culture (es-AR). Prints "N passed, N failed" at the end.
set -euo pipefail
cd "$(dirname "$0")"
dotnet build tests/modReportes.Tests/modReportes.Tests.vbproj -nologo -v q -clp:NoSummary
runner="${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe"
xml=$(mktemp)
rc=0
LANG=es_AR.UTF-8 MONO_IOMAP=all xvfb-run -a mono "$runner" tests/modReportes.Tests/bin/Debug/net48/modReportes.Tests.dll -noshadow -xml "$xml" "$@" || rc=$?
python3 - "$xml" <<'PY'
import sys, xml.etree.ElementTree as ET
a = ET.parse(sys.argv[1]).getroot().find('assembly')
total, failed, errors = int(a.get('total')), int(a.get('failed')), int(a.get('errors'))
skipped = int(a.get('skipped'))
print(f"{total - failed - skipped} passed, {failed + errors} failed, {skipped} skipped")
PY
exit $rc
