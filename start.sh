#!/usr/bin/env bash
# Starts the program with its stand-ins on this machine (run as root, with a display; under Xvfb:
# `xvfb-run -a bash start.sh`): the SQL Server stand-in over MariaDB, an FTP server and an SMTP sink on loopback,
# then ElvaZa under Mono.
set -euo pipefail
cd "$(dirname "$0")"
export MONO_IOMAP=all

bash stubs/SqlServer/start.sh
export NTLM_USER_FILE=${ELVAZA_MARIADB_DIR:-/tmp/elvaza-mariadb}/ntlm_users
.ci/ftp-server.sh 2121 /tmp/elvaza-ftp
if ! (exec 3<>/dev/tcp/127.0.0.1/2525) 2>/dev/null; then
  python3 -m smtpd -n -c DebuggingServer 127.0.0.1:2525 > /tmp/elvaza-smtp.log 2>&1 &
fi

# The program keeps its settings in Configuracion.agi, in the ElvaZa folder of the documents folder (Mono: $HOME
# unless XDG_DOCUMENTS_DIR is set). On the first start it has no connection string, so the program offers to create
# its database (fCreacionBD, a Windows login on localhost\SQLEXPRESS). Transaction scopes are off on this machine
# (UtilizaTransacciones = 0): Mono 6.8 throws at the end of each one although the commit reaches the server.
DOCS=$(xdg-user-dir DOCUMENTS 2>/dev/null || echo "$HOME")
CONF="$DOCS/ElvaZa/Configuracion.agi"
mkdir -p "$DOCS/ElvaZa"
if [ ! -f "$CONF" ]; then
  printf '<?xml version="1.0" encoding="utf-8"?>\n<Configuracion>\n  <CadenaConexion></CadenaConexion>\n  <UtilizaTransacciones>0</UtilizaTransacciones>\n</Configuracion>\n' > "$CONF"
else
  sed -i 's|<UtilizaTransacciones>[^<]*</UtilizaTransacciones>|<UtilizaTransacciones>0</UtilizaTransacciones>|' "$CONF"
fi
# The main window's tariff update check lists /Intranet/<CentroIntranet>/Central on the FTP server (the centre of
# Configuracion.agi: Portal_Centro unless the sign-in window saved another).
CENTRO=$(sed -n 's|.*<CentroIntranet>\(.*\)</CentroIntranet>.*|\1|p' "$CONF")
mkdir -p "/tmp/elvaza-ftp/Intranet/${CENTRO:-Portal_Centro}/Central"

dotnet build 002_ElvaZa/src/ElvaZa.vbproj -v q -nologo | grep -E "error|Build succeeded" | sort -u
cd 002_ElvaZa/src/bin/Debug/net48
# The program's users run it on a Spanish system (decimal comma): Mono takes the culture from LANG.
LANG=es_ES.UTF-8 exec mono ElvaZa.exe
