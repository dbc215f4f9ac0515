#!/usr/bin/env bash
# talteNia stand-in: stops the servers stubs/start.sh started (the pids it recorded in $RUN_DIR/pids).
HERE="$(cd "$(dirname "$0")" && pwd)"
RUN_DIR="${RUN_DIR:-$HERE/../.run}"
RUN_DIR="$(cd "$RUN_DIR" 2>/dev/null && pwd)" || exit 0
for f in "$RUN_DIR"/pids/*.pid; do
  [ -f "$f" ] || continue
  pid="$(cat "$f")"
  # only a process whose command line names our run dir or stubs dir (guards against stale pids)
  if grep -qa -e "$RUN_DIR" -e "$HERE" "/proc/$pid/cmdline" 2>/dev/null && kill "$pid"; then
    for _ in $(seq 100); do kill -0 "$pid" 2>/dev/null || break; sleep 0.2; done
    echo "stopped $(basename "$f" .pid) ($pid)"
  fi
  rm -f "$f"
done
