#!/usr/bin/env bash
# CU2016 on Linux: ./run.sh test (install, build, run the tests) | ./run.sh start (run the program)
set -euo pipefail
cd "$(dirname "$0")"
ROOT=$(pwd)

install() {
  local need=()
  for p in mono-complete xvfb xauth xdg-utils fonts-dejavu-core libsqlite3-0 sqlite3; do
    dpkg -s "$p" >/dev/null 2>&1 || need+=("$p")
  done
  if [ ${#need[@]} -gt 0 ]; then
    export DEBIAN_FRONTEND=noninteractive
    apt-get update -q >/dev/null
    apt-get install -y -q "${need[@]}" >/dev/null
  fi
  command -v dotnet >/dev/null || { echo "the .NET SDK (dotnet) is needed to build" >&2; exit 1; }
}

build() {
  dotnet build CU2016.slnx -nologo -v q -clp:ErrorsOnly
}

case "${1:-}" in
  test)
    install
    build
    export MONO_IOMAP=all
    export HOME=$(mktemp -d) ; export TEMP="$HOME/tmp" TMPDIR="$HOME/tmp" ; mkdir -p "$TEMP"
    runner=$(ls ~/.nuget/packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe 2>/dev/null || ls /root/.nuget/packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe)
    set +e
    xvfb-run -a -s "-screen 0 1280x1024x24" mono "$runner" "$ROOT/tests/bin/Debug/net48/Tests.dll" -parallel none -noshadow -xml "$TEMP/results.xml" | tee "$TEMP/out.txt"
    rc=${PIPESTATUS[0]}
    set -e
    python3 - "$TEMP/results.xml" <<'PY' || true
import sys, xml.etree.ElementTree as E
a = E.parse(sys.argv[1]).getroot().find('assembly')
print(f"{int(a.get('passed'))} passed, {int(a.get('failed')) + int(a.get('errors', 0))} failed, {int(a.get('skipped'))} skipped")
PY
    exit $rc
    ;;
  start)
    echo "CU2016.exe is not built yet (see README)." ; exit 1
    ;;
  *) echo "usage: ./run.sh test | ./run.sh start" ; exit 2 ;;
esac
