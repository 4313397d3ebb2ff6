#!/bin/bash
# Starts the server stand-in (stubs/CrmServer) and an FTP server (Debian's vsftpd) on 127.0.0.1,
# then the program, on $DISPLAY or under xvfb-run where there is none. Both servers stop when the
# program ends. Build first: dotnet build RenriLia.sln -c Release
# Data stays between runs in .run/data (the stand-in's tables) and .run/ftp (the FTP folder).
# RENRILIA_SERVER_PORT picks the stand-in's port (default 18080); the FTP port is FtpPort in
# stubs/CrmServer/CrmServer.conf, which the stand-in hands to the program. The stand-in also serves
# .run/ftp's files over HTTP (the maker's file web server), where RENRILIA_FILES_URL points the
# program's file addresses (photos, logos, images read back after their FTP upload).
set -e
cd "$(dirname "$0")"
ROOT=$(pwd)
RUN="$ROOT/.run"
APP="$ROOT/src/bin/Release/net48/RenriLia.exe"
SERVER="$ROOT/stubs/CrmServer/bin/Release/net48/CrmServer.exe"
SERVER_PORT=${RENRILIA_SERVER_PORT:-18080}

for f in "$APP" "$SERVER"; do
    [ -f "$f" ] || { echo "start.sh: $f is missing; build with: dotnet build RenriLia.sln -c Release" >&2; exit 1; }
done
# The port the stand-in hands to the program (its CrmServer.conf, copied beside it by the build).
FTP_PORT=$(sed -n 's/^FtpPort=//p' "$(dirname "$SERVER")/CrmServer.conf")

mkdir -p "$RUN/data" "$RUN/ftp" "$RUN/ftp-empty"
cat > "$RUN/vsftpd.conf" <<EOF
listen=YES
listen_ipv6=NO
listen_address=127.0.0.1
listen_port=$FTP_PORT
background=NO
run_as_launching_user=YES
anonymous_enable=YES
local_enable=NO
no_anon_password=YES
anon_root=$RUN/ftp
write_enable=YES
anon_upload_enable=YES
anon_mkdir_write_enable=YES
anon_other_write_enable=YES
anon_world_readable_only=NO
anon_umask=022
pasv_enable=YES
pasv_address=127.0.0.1
pasv_min_port=30000
pasv_max_port=30100
secure_chroot_dir=$RUN/ftp-empty
seccomp_sandbox=NO
utf8_filesystem=YES
xferlog_enable=NO
EOF

# The printer stand-in: Debian's CUPS with its PDF printer (cups, printer-driver-cups-pdf) as the
# default printer RenriLia, set up where this runs as root; what the program prints (receipts,
# labels, forms) lands as a PDF in .run/printer. cupsd keeps running as the machine's print service.
mkdir -p "$RUN/printer"
if [ "$(id -u)" = 0 ] && [ -x /usr/sbin/cupsd ] && [ -x /usr/lib/cups/backend/cups-pdf ]; then
    printf 'Out %s\nUserUMask 0000\n' "$RUN/printer" > /etc/cups/cups-pdf-RenriLia.conf
    lpstat -r | grep -qx "scheduler is running" || /usr/sbin/cupsd
    for _ in $(seq 50); do lpstat -r | grep -qx "scheduler is running" && break; sleep 0.2; done
    lpadmin -p RenriLia -v cups-pdf:/RenriLia -m lsb/usr/cups-pdf/CUPS-PDF_opt.ppd -E 2>/dev/null
    lpadmin -d RenriLia
fi

PIDS=()
trap 'kill "${PIDS[@]}" 2>/dev/null || true' EXIT

wait_port() {
    for _ in $(seq 50); do
        (echo > "/dev/tcp/127.0.0.1/$1") 2>/dev/null && return 0
        sleep 0.2
    done
    echo "start.sh: nothing listens on 127.0.0.1:$1 ($2)" >&2
    exit 1
}

/usr/sbin/vsftpd "$RUN/vsftpd.conf" > "$RUN/vsftpd.log" 2>&1 &
PIDS+=($!)
wait_port "$FTP_PORT" "vsftpd, see $RUN/vsftpd.log"

# The stand-in's console (calls to procedures missing from its schema) goes to this terminal and
# to .run/crmserver.log.
mono "$SERVER" "$SERVER_PORT" "$RUN/data" "$RUN/ftp" > >(tee -a "$RUN/crmserver.log") 2>&1 &
PIDS+=($!)
wait_port "$SERVER_PORT" "CrmServer, see $RUN/crmserver.log"

export MONO_IOMAP=all
export RENRILIA_SERVER_URL="http://127.0.0.1:$SERVER_PORT/Service/App/V3_SelectData.aspx"
export RENRILIA_FILES_URL="http://127.0.0.1:$SERVER_PORT/"
if [ -n "$DISPLAY" ]; then
    mono "$APP" "$@"
else
    xvfb-run -a mono "$APP" "$@"
fi
