#!/usr/bin/env bash
# Installs what the build and the tests need (Debian packages, NuGet), starts MariaDB and loads db/,
# builds the program and its tests, runs the tests under Mono and prints "N passed, N failed".
set -eo pipefail
cd "$(dirname "$0")"
need=""
for p in mono-devel xvfb xauth mariadb-server mariadb-client; do dpkg -s "$p" >/dev/null 2>&1 || need="$need $p"; done
if [ -n "$need" ]; then
  apt-get update -qq && DEBIAN_FRONTEND=noninteractive apt-get install -y -qq $need >/dev/null
fi
[ -f db/load.sh ] && flock /tmp/db.lock bash db/load.sh --reset
flock /tmp/build.lock dotnet build tests/Entries.Tests/Entries.Tests.vbproj -v q -nologo -clp:NoSummary
packages=$(dotnet nuget locals global-packages -l | sed 's/^global-packages: //')
mkdir -p tests/out
rm -f tests/out/results.xml
set +e
for try in 1 2; do # a second try only where Xvfb did not start and no test ran
  MONO_IOMAP=all xvfb-run -a mono "$packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe" \
    tests/Entries.Tests/bin/Debug/Entries.Tests.dll -noshadow -nologo -parallel none -xml tests/out/results.xml
  status=$?
  [ -f tests/out/results.xml ] && break
done
set -e
python3 - <<'PY'
import xml.etree.ElementTree as ET
a = ET.parse('tests/out/results.xml').getroot().find('assembly')
total, failed, skipped = int(a.get('total')), int(a.get('failed')) + int(a.get('errors', 0)), int(a.get('skipped'))
print(f"{total - failed - skipped} passed, {failed} failed" + (f", {skipped} skipped" if skipped else ""))
PY
exit $status
