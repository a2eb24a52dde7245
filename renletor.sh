#!/usr/bin/env bash
# RenleTor's one command:
#   ./renletor.sh test     install what is missing, build everything, start the stand-ins, run the tests
#   ./renletor.sh start    build if needed, start the stand-ins and RenleTor
#   ./renletor.sh update   build if needed, serve run/updates on 127.0.0.1 and start UpdateRenleTor
set -euo pipefail
ROOT=$(cd "$(dirname "$0")" && pwd)
ART="$ROOT/artifacts"
BIN="$ART/bin"
export LANG=pt_BR.UTF-8 LC_ALL=pt_BR.UTF-8 MONO_IOMAP=all
export DOTNET_CLI_TELEMETRY_OPTOUT=1 DOTNET_NOLOGO=1

install_deps() {
  local need=()
  command -v mono >/dev/null || need+=(mono-complete)
  command -v Xvfb >/dev/null || need+=(xvfb xauth)
  command -v mariadbd >/dev/null || need+=(mariadb-server)
  command -v openssl >/dev/null || need+=(openssl)
  locale -a 2>/dev/null | grep -qi '^pt_BR.utf8$' || need+=(locales)
  if [ ${#need[@]} -gt 0 ]; then
    apt-get update -qq
    DEBIAN_FRONTEND=noninteractive apt-get install -y -qq "${need[@]}" >/dev/null
  fi
  if ! locale -a 2>/dev/null | grep -qi '^pt_BR.utf8$'; then
    sed -i 's/^# *pt_BR.UTF-8 UTF-8/pt_BR.UTF-8 UTF-8/' /etc/locale.gen
    locale-gen >/dev/null
  fi
}

build() {
  dotnet build "$ROOT/tests/RenleTor.Tests/RenleTor.Tests.vbproj" --artifacts-path "$ART" -nologo -v q -clp:ErrorsOnly
}

display() {
  if [ -z "${DISPLAY:-}" ]; then
    export DISPLAY=:77
    # -noreset: each test class is a runner process of its own, and a server that resets when the
    # last client leaves refuses the next one for a moment.
    pgrep -f "Xvfb :77" >/dev/null || { Xvfb :77 -noreset -screen 0 1280x1024x24 >/dev/null 2>&1 & }
    for _ in $(seq 50); do [ -S /tmp/.X11-unix/X77 ] && break; sleep 0.2; done
  fi
}

run_tests() {
  # One runner process per test class: the program keeps its session in shared globals and default
  # form instances, so each class starts from a fresh program.
  local dir="$BIN/RenleTor.Tests/debug" res="$ART/test-results" classe
  rm -rf "$res"; mkdir -p "$res"
  for classe in $(sed -n 's/^Public Class \([A-Za-z]*Tests\)\s*$/\1/p' "$ROOT"/tests/RenleTor.Tests/*.vb); do
    ( cd "$dir" && timeout 300 mono xunit.console.exe RenleTor.Tests.dll -noshadow -parallel none \
        -appdomains denied -class "RenleTor.Tests.$classe" -xml "$res/$classe.xml" "$@" ) || true
    [ -f "$res/$classe.xml" ] || echo "$classe: the runner ended without results"
  done
  python3 - "$res" $(sed -n 's/^Public Class \([A-Za-z]*Tests\)\s*$/\1/p' "$ROOT"/tests/RenleTor.Tests/*.vb) <<'PY'
import sys, os, xml.etree.ElementTree as ET
res, classes = sys.argv[1], sys.argv[2:]
passed = failed = 0
for c in classes:
    f = os.path.join(res, c + ".xml")
    if not os.path.exists(f):
        failed += 1
        continue
    a = ET.parse(f).getroot().find('assembly')
    passed += int(a.get('passed'))
    failed += int(a.get('failed')) + int(a.get('errors', 0))
print(f"{passed} passed, {failed} failed")
sys.exit(1 if failed or passed == 0 else 0)
PY
}

case "${1:-test}" in
  test)
    install_deps
    build
    bash "$ROOT/stubs/services.sh" start
    display
    shift || true
    run_tests "$@"
    ;;
  start)
    install_deps
    [ -f "$BIN/RenleTor/debug/RenleTor.exe" ] || build
    bash "$ROOT/stubs/services.sh" start
    display
    cd "$BIN/RenleTor/debug" && exec mono RenleTor.exe
    ;;
  update)
    install_deps
    [ -f "$BIN/UpdateRenleTor/debug/UpdateRenleTor.exe" ] || build
    mkdir -p "$ROOT/run/updates"
    port=18780
    pgrep -f "http.server $port" >/dev/null || { python3 -m http.server $port --bind 127.0.0.1 --directory "$ROOT/run/updates" >/dev/null 2>&1 & sleep 1; }
    cfg="$BIN/UpdateRenleTor/debug/UpdateRenleTor.exe.config"
    sed -i "s#<value>[^<]*</value>#<value>http://127.0.0.1:$port/</value>#" "$cfg"
    display
    cd "$BIN/UpdateRenleTor/debug" && exec mono UpdateRenleTor.exe
    ;;
  *) echo "usage: $0 test|start|update"; exit 2 ;;
esac
