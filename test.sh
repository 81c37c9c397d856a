#!/usr/bin/env bash
# Builds the program, its stand-ins (stubs/) and the tests, starts the local replacement server and
# runs the tests under Mono inside Xvfb. Exits non-zero when the build or a test fails.
set -euo pipefail
cd "$(dirname "$0")"
root=$(pwd)

dotnet build RallaLin.slnx -nologo -v q

run="$root/.run${RALLALIN_RUN_SUFFIX:-}"
rm -rf "$run"; mkdir -p "$run/files" "$run/outbox"
export MONO_IOMAP=all
export RALLALIN_SERVER_PORT=${RALLALIN_SERVER_PORT:-8765}
export RALLALIN_SERVER_URL="http://127.0.0.1:$RALLALIN_SERVER_PORT"
export RALLALIN_SERVER_FILES="$run/files"
export RALLALIN_BROWSER_LOG="$run/browser.log"
export RALLALIN_SKYPE_LOG="$run/skype.log"
export RALLALIN_SETUP_LOG="$run/setup.log"
export RALLALIN_OUTBOX="$run/outbox"
export BROWSER="$root/stubs/Browser/browser.sh"
stubs/printer/setup.sh
# Mono's file dialogs open on the desktop folder and complain when a fresh machine has none.
mkdir -p "$HOME/Desktop"

mono stubs/ReplacementServer/bin/Debug/ReplacementServer.exe --register-update-url --port "$RALLALIN_SERVER_PORT"
mono stubs/Browser/bin/Debug/Browser.exe --register
mono stubs/ReplacementServer/bin/Debug/ReplacementServer.exe --port "$RALLALIN_SERVER_PORT" \
    --data stubs/ReplacementServer/data.xml --files "$RALLALIN_SERVER_FILES" > "$run/server.log" 2>&1 &
server=$!
trap 'kill $server 2>/dev/null || true' EXIT

set +e
timeout 1500 xvfb-run -a -s "-screen 0 1280x1024x24" mono "$HOME/.nuget/packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe" \
    tests/RallaLin.Tests/bin/Debug/RallaLin.Tests.dll -parallel none -noshadow -verbose -xml "$run/results.xml" "$@" | tee "$run/tests.log"
status=${PIPESTATUS[0]}
set -e
python3 - "$run/results.xml" <<'PY' || true
import sys, xml.etree.ElementTree as ET
a = ET.parse(sys.argv[1]).getroot().find('assembly')
print(f"{a.get('passed')} passed, {int(a.get('failed')) + int(a.get('errors', 0))} failed, {a.get('skipped')} skipped")
PY
exit $status
