#!/usr/bin/env bash
# Builds everything, starts the local replacement server (stand-in for the trackers and the update
# feed), registers the stand-in browser and starts RallaLin under Mono; under Xvfb, with a window
# manager and a system tray, when no display is set. Extra arguments are passed to the program.
set -euo pipefail
cd "$(dirname "$0")"
root=$(pwd)

dotnet build RallaLin.slnx -nologo -v q

run="$root/.run"
mkdir -p "$run/files" "$run/outbox"
export MONO_IOMAP=all
export RALLALIN_SERVER_PORT=${RALLALIN_SERVER_PORT:-8765}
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
    --data stubs/ReplacementServer/data.xml --files "$run/files" > "$run/server.log" 2>&1 &
server=$!
trap 'kill $server 2>/dev/null || true' EXIT

if [ -n "${DISPLAY:-}" ]; then
    mono src/bin/Debug/RallaLin.exe "$@"
else
    # A bare Xvfb has no window manager (no window is ever activated, so the editor's keys never
    # act) and no system tray (no tray icon): openbox and trayer are started in it first. Openbox
    # gets Debian's configuration without its key bindings, which take PrintScreen for themselves.
    sed '/<keyboard>/,/<\/keyboard>/c\<keyboard/>' /etc/xdg/openbox/rc.xml > "$run/openbox-rc.xml"
    xvfb-run -a -s "-screen 0 1280x1024x24" bash -c 'echo "DISPLAY=$DISPLAY XAUTHORITY=$XAUTHORITY"; openbox --config-file "$PWD/.run/openbox-rc.xml" & trayer --edge top --align right --widthtype request --height 24 & exec mono src/bin/Debug/RallaLin.exe "$@"' start.sh "$@"
fi
