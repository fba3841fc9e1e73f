#!/usr/bin/env bash
# CU2016 on Linux: ./run.sh test (install, build, run the tests) | ./run.sh start (run the program)
set -euo pipefail
cd "$(dirname "$0")"
ROOT=$(pwd)
export FONTCONFIG_FILE="$ROOT/fonts.conf"  # mono draws the forms' fonts with Liberation Sans (fonts.conf)

install() {
  local need=()
  for p in mono-complete xvfb xauth xdg-utils fonts-dejavu-core fonts-liberation libsqlite3-0 sqlite3; do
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

# The data file where frmStart looks for it: the registry value CU2016/Costanti/Connessione (Mono
# keeps it under ~/.mono/registry), else CommonApplicationData\ZallaFen\CU2016\Dati2016.mdb
# (CommonApplicationData is /usr/share under Mono).
datafile() {
  local reg v=""
  reg=$(find "$HOME/.mono/registry/CurrentUser" -ipath '*/vb and vba program settings/cu2016/costanti/values.xml' 2>/dev/null | head -1)
  [ -n "$reg" ] && v=$(python3 -c 'import sys, xml.etree.ElementTree as E
print(next((x.text or "" for x in E.parse(sys.argv[1]).getroot() if x.get("name") == "Connessione"), ""))' "$reg")
  v=$(echo "$v" | tr '\\' /)
  echo "${v:-/usr/share/ZallaFen/CU2016/Dati2016.mdb}"
}

# Makes the data file from CU2016/Dati/Dati2016.sql when it is missing, and puts the
# templates (CU2016/Dati/Modelli) beside it.
makedata() {
  local db dir
  db=$(datafile) ; dir=$(dirname "$db")
  mkdir -p "$dir"
  if [ ! -f "$db" ]; then
    sqlite3 -bail "$db" ".read '$ROOT/CU2016/Dati/Dati2016.sql'" || { rm -f "$db" ; exit 1 ; }
    echo "made $db"
  fi
  if [ -d CU2016/Dati/Modelli ] && [ ! -d "$dir/Modelli" ]; then cp -r CU2016/Dati/Modelli "$dir/" ; fi
}

# stubs/rundll32.exe, the "Open with" the code falls back to for links and documents (README).
export PATH="$ROOT/stubs:$PATH"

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
    install
    exe="$ROOT/CU2016/src/bin/Debug/net48/CU2016.exe"
    if [ ! -f "$exe" ] || [ -n "$(find . -name '*.vb*' -newer "$exe" -not -path '*/obj/*' -not -path '*/bin/*' | head -1)" ]; then build || true ; fi
    [ -f "$exe" ] || { echo "CU2016.exe is not built yet (see README)." ; exit 1 ; }
    makedata
    export MONO_IOMAP=all TEMP="${TEMP:-${TMPDIR:-/tmp}}"
    mkdir -p "$( . "${XDG_CONFIG_HOME:-$HOME/.config}/user-dirs.dirs" 2>/dev/null ; echo "${XDG_DESKTOP_DIR:-$HOME/Desktop}")"
    cd "$(dirname "$exe")"
    exec mono CU2016.exe
    ;;
  *) echo "usage: ./run.sh test | ./run.sh start" ; exit 2 ;;
esac
