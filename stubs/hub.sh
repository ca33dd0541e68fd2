#!/bin/bash
# hub.sh start|stop: runs the hub and report stand-in (stubs/HubStandIn) in the background on 127.0.0.1:8091.
cd "$(dirname "$0")"
pidf="${TMPDIR:-/tmp}/hubstandin.pid"
case "$1" in
  start)
    [ -f "$pidf" ] && kill -0 "$(cat "$pidf")" 2>/dev/null && exit 0
    exe=$(ls HubStandIn/bin/Debug/net48/HubStandIn.exe 2>/dev/null) || { dotnet build HubStandIn/HubStandIn.vbproj -v q -nologo >/dev/null || exit 1; exe=HubStandIn/bin/Debug/net48/HubStandIn.exe; }
    nohup mono "$exe" >"${TMPDIR:-/tmp}/hubstandin.log" 2>&1 &
    echo $! >"$pidf"
    for i in $(seq 1 60); do curl -s -o /dev/null http://127.0.0.1:8091/ && exit 0; sleep 0.5; done
    echo "hub stand-in did not start"; cat "${TMPDIR:-/tmp}/hubstandin.log"; exit 1 ;;
  stop)
    [ -f "$pidf" ] && kill "$(cat "$pidf")" 2>/dev/null; rm -f "$pidf" ;;
esac
