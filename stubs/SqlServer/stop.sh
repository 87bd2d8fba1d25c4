#!/usr/bin/env bash
# Stand-in for SQL Server: stops the TDS front end and its MariaDB, each by the pid that start.sh wrote.
DIR=${ELVAZA_MARIADB_DIR:-/tmp/elvaza-mariadb}
for p in sqlserver mariadbd; do
  if [ -f "$DIR/$p.pid" ]; then
    pid=$(cat "$DIR/$p.pid")
    if kill "$pid" 2>/dev/null; then
      for i in $(seq 1 60); do kill -0 "$pid" 2>/dev/null || break; sleep 0.5; done
    fi
    rm -f "$DIR/$p.pid"
  fi
done
exit 0
