#!/bin/bash
# hub.sh start|stop: runs the hub and report stand-in (stubs/HubStandIn, built) in the background on 127.0.0.1:8091.
cd "$(dirname "$0")"
pidf="${TMPDIR:-/tmp}/hubstandin.pid"
log="${TMPDIR:-/tmp}/hubstandin.log"
answers() { (exec 3<>/dev/tcp/127.0.0.1/8091) 2>/dev/null; }
case "$1" in
  start)
    answers && exit 0
    nohup mono HubStandIn/bin/Debug/net48/HubStandIn.exe 8091 >"$log" 2>&1 &
    echo $! >"$pidf"
    for i in $(seq 1 60); do answers && exit 0; sleep 0.5; done
    echo "hub stand-in did not start"; cat "$log"; exit 1 ;;
  stop)
    [ -f "$pidf" ] && kill "$(cat "$pidf")" 2>/dev/null; rm -f "$pidf" ;;
esac
