#!/usr/bin/env bash
# The mail and FTP servers of runs and tests, real servers from Debian's packages on loopback:
#   SMTP 127.0.0.1:2525  aiosmtpd (python3-aiosmtpd), every message kept in the maildir $BRAVERIO_SMTP_MAILDIR
#   FTP  127.0.0.1:2121  vsftpd, local user ftpuser1 with the program's FTP password (app.config: SenhaFtpAtualizacao), root $BRAVERIO_FTP_ROOT
# Installs the two packages when missing, starts both in the background and waits for their ports.
# Usage: .ci/start-smtp-ftp.sh   (prints the pids of the two servers; defaults /tmp/braverio-smtp, /tmp/braverio-ftp)
set -euo pipefail
mail=${BRAVERIO_SMTP_MAILDIR:-/tmp/braverio-smtp}
ftp=${BRAVERIO_FTP_ROOT:-/tmp/braverio-ftp}
if ! [ -x /usr/bin/aiosmtpd ] || ! [ -x /usr/sbin/vsftpd ]; then
  apt-get update -qq
  DEBIAN_FRONTEND=noninteractive apt-get install -y -qq python3-aiosmtpd vsftpd >/dev/null
fi
mkdir -p "$mail"/{tmp,new,cur} "$ftp" /var/run/vsftpd/empty
id ftpuser1 >/dev/null 2>&1 || useradd -M -d "$ftp" -s /bin/sh ftpuser1
echo 'ftpuser1:YOUR_FTP_PASSWORD' | chpasswd
chown ftpuser1 "$ftp"
conf=$(mktemp)
cat >"$conf" <<CONF
listen=YES
listen_address=127.0.0.1
listen_port=2121
anonymous_enable=NO
local_enable=YES
write_enable=YES
local_umask=022
local_root=$ftp
check_shell=NO
pam_service_name=vsftpd
seccomp_sandbox=NO
secure_chroot_dir=/var/run/vsftpd/empty
pasv_enable=YES
pasv_address=127.0.0.1
background=NO
CONF
/usr/bin/aiosmtpd -n -l 127.0.0.1:2525 -c aiosmtpd.handlers.Mailbox "$mail" >"$mail.log" 2>&1 &
echo $!
/usr/sbin/vsftpd "$conf" >"$ftp.log" 2>&1 &
echo $!
for port in 2525 2121; do
  for i in $(seq 100); do (exec 3<>/dev/tcp/127.0.0.1/$port) 2>/dev/null && break; sleep 0.2; done
done
