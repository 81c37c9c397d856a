#!/bin/sh
# A stand-in browser for xdg-open (BROWSER=<this file>): runs the stand-in Browser.exe built
# beside it, which records the address it is given (see modBrowser.vb).
strDir=$(dirname "$(readlink -f "$0")")
for strExe in "$strDir"/bin/Release/Browser.exe "$strDir"/bin/Debug/Browser.exe; do
  if [ -f "$strExe" ]; then exec mono "$strExe" "$@"; fi
done
echo "browser.sh: Browser.exe is not built in $strDir/bin" >&2
exit 1
