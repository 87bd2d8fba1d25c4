#!/usr/bin/env bash
# Starts vsftpd on 127.0.0.1 for the FTP tests (run as root; safe to run again).
# Usage: ftp-server.sh [port] [folder]   (defaults 2121, /tmp/elvaza-ftp)
# The login is ELVAZA_FTP_USER / ELVAZA_FTP_PASSWORD (defaults elvaza / elvaza); its FTP root is the folder,
# which gets three files of known sizes and one sub-folder (Central) holding one more.
set -euo pipefail
PORT="${1:-2121}"
DIR="${2:-/tmp/elvaza-ftp}"
USUARIO="${ELVAZA_FTP_USER:-elvaza}"
CLAVE="${ELVAZA_FTP_PASSWORD:-elvaza}"

mkdir -p "$DIR/Central" /var/run/vsftpd/empty
head -c 1536 /dev/zero | tr '\0' 'a' > "$DIR/Tarifas20250101.xml"
head -c 2048 /dev/zero | tr '\0' 'b' > "$DIR/Tarifas20250301.xml"
head -c 100 /dev/zero | tr '\0' 'c' > "$DIR/leeme.txt"
head -c 512 /dev/zero | tr '\0' 'd' > "$DIR/Central/Tarifas20250401.xml"
chmod -R a+rX "$DIR"

id "$USUARIO" >/dev/null 2>&1 || useradd -M -d "$DIR" -s /bin/bash "$USUARIO"
echo "$USUARIO:$CLAVE" | chpasswd

# already listening: nothing more to do
if (exec 3<>"/dev/tcp/127.0.0.1/$PORT") 2>/dev/null; then exit 0; fi

CONF="/etc/vsftpd-elvaza-$PORT.conf"
cat > "$CONF" <<CONF
listen=YES
listen_ipv6=NO
listen_address=127.0.0.1
listen_port=$PORT
background=YES
anonymous_enable=NO
local_enable=YES
write_enable=NO
local_root=$DIR
chroot_local_user=YES
allow_writeable_chroot=YES
pasv_enable=YES
pasv_address=127.0.0.1
secure_chroot_dir=/var/run/vsftpd/empty
pam_service_name=vsftpd
seccomp_sandbox=NO
CONF
vsftpd "$CONF"
for i in $(seq 1 50); do
  if (exec 3<>"/dev/tcp/127.0.0.1/$PORT") 2>/dev/null; then exit 0; fi
  sleep 0.1
done
echo "vsftpd did not start on port $PORT" >&2
exit 1
