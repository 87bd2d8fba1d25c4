#!/usr/bin/env bash
# Stand-in for SQL Server: starts MariaDB on 127.0.0.1 (its data in a folder of its own), creates the
# program's SQL login, builds the TDS front end if needed and starts it. Running it again does no harm.
# Env: ELVAZA_MARIADB_DIR (/tmp/elvaza-mariadb), ELVAZA_MARIADB_PORT (33306), ELVAZA_SQL_PORT (1433).
# Windows logins (Integrated Security=SSPI) are served as the login elvaza; a client reaches them with Debian's
# gss-ntlmssp installed and NTLM_USER_FILE=$ELVAZA_MARIADB_DIR/ntlm_users in its environment.
set -euo pipefail
cd "$(dirname "$0")"
DIR=${ELVAZA_MARIADB_DIR:-/tmp/elvaza-mariadb}
PUERTO_MARIADB=${ELVAZA_MARIADB_PORT:-33306}
PUERTO=${ELVAZA_SQL_PORT:-1433}
vivo() { [ -f "$1" ] && kill -0 "$(cat "$1")" 2>/dev/null; }

mkdir -p "$DIR/backup"
cat > "$DIR/my.cnf" <<EOF
[client-server]
socket=$DIR/mariadb.sock
port=$PUERTO_MARIADB
[mariadbd]
datadir=$DIR/data
bind-address=127.0.0.1
user=root
lower_case_table_names=1
sql_mode=MSSQL,NO_BACKSLASH_ESCAPES,STRICT_ALL_TABLES
character-set-server=utf8mb4
collation-server=utf8mb4_general_ci
skip-log-bin
EOF
if [ ! -d "$DIR/data/mysql" ]; then
  mariadb-install-db --defaults-file="$DIR/my.cnf" --user=root --auth-root-authentication-method=normal >"$DIR/install.log" 2>&1
fi
if ! vivo "$DIR/mariadbd.pid"; then
  mariadbd --defaults-file="$DIR/my.cnf" >"$DIR/mariadbd.log" 2>&1 &
  echo $! > "$DIR/mariadbd.pid"
fi
for i in $(seq 1 60); do
  mariadb-admin --defaults-file="$DIR/my.cnf" -uroot ping >/dev/null 2>&1 && break
  sleep 0.5
done
mariadb --defaults-file="$DIR/my.cnf" -uroot -e "DELETE FROM mysql.global_priv WHERE User = ''; FLUSH PRIVILEGES;
  CREATE USER IF NOT EXISTS 'elvaza'@'%' IDENTIFIED BY 'elvaza';
  CREATE USER IF NOT EXISTS 'elvaza'@'localhost' IDENTIFIED BY 'elvaza';
  GRANT ALL PRIVILEGES ON *.* TO 'elvaza'@'%' WITH GRANT OPTION;
  GRANT ALL PRIVILEGES ON *.* TO 'elvaza'@'localhost' WITH GRANT OPTION;"

echo "ELVAZA:elvaza:elvaza" > "$DIR/ntlm_users"

EXE=bin/Debug/net48/SqlServer.exe
if [ ! -f "$EXE" ] || [ -n "$(find . -name '*.vb' -newer "$EXE" -not -path './obj/*')" ]; then
  dotnet build SqlServer.vbproj -v q -nologo | grep -E "error|Build succeeded" | sort -u
fi
if ! vivo "$DIR/sqlserver.pid"; then
  ELVAZA_WINDOWS_LOGIN=elvaza:elvaza ELVAZA_MARIADB="Server=127.0.0.1;Port=$PUERTO_MARIADB" ELVAZA_BACKUP_DIR="$DIR/backup" MONO_IOMAP=all \
    nohup mono "$EXE" "$PUERTO" >"$DIR/sqlserver.log" 2>&1 &
  echo $! > "$DIR/sqlserver.pid"
fi
for i in $(seq 1 60); do
  (exec 3<>"/dev/tcp/127.0.0.1/$PUERTO") 2>/dev/null && exit 0
  sleep 0.5
done
echo "SQL Server stand-in did not start; see $DIR/sqlserver.log" >&2
exit 1
