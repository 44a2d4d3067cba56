#!/usr/bin/env bash
# Stops what the last start.sh started (listed in $RUN_DIR/started).
set -u
RUN_DIR=${RUN_DIR:-/tmp/prefs-site}
[ -f "$RUN_DIR/started" ] || exit 0
while read -r name a b; do
    case "$name" in
        nginx) [ -f "$RUN_DIR/nginx.pid" ] && kill "$(cat "$RUN_DIR/nginx.pid")" ;;
        mono) [ -f "$RUN_DIR/mono.pid" ] && kill -- -"$(cat "$RUN_DIR/mono.pid")" 2>/dev/null ;;
        postgresql) pg_ctlcluster "$a" "$b" stop ;;
    esac
done < "$RUN_DIR/started"
rm -f "$RUN_DIR/started"
