#!/bin/bash
# Starts DraviNia against the stand-ins: no real hub, report service or database server is reachable,
# so this builds, starts MariaDB (stubs/mariadb.sh), the PDF printer (stubs/printer.sh) and the hub
# stand-in (stubs/hub.sh), and runs the program with http_proxy pointing at the stand-in.
cd "$(dirname "$0")/.."
dotnet build -nologo -v q stubs/HubStandIn/HubStandIn.vbproj || exit 1
bash stubs/mariadb.sh || echo "MariaDB did not start; only the Oblanix form needs it" >&2
bash stubs/printer.sh || echo "no PDF printer; only the print previews need it" >&2
bash stubs/hub.sh start || exit 1
trap 'bash stubs/hub.sh stop' EXIT
export http_proxy=http://127.0.0.1:8091 MONO_IOMAP=all PATH="$PWD/stubs/viewer:$PATH"
export FONTCONFIG_FILE="$PWD/stubs/fonts.conf"
if [ -n "$DISPLAY" ]; then
  mono src/bin/Debug/net48/DraviNia.exe
else
  xvfb-run -a mono src/bin/Debug/net48/DraviNia.exe
fi
