#!/usr/bin/env bash
# Starts the servers the tests use, on this machine, as root (Debian's dovecot-core,
# dovecot-pop3d, python3-aiosmtpd and socat):
#   POP3 127.0.0.1:10110, user "user", password "secret", maildir $DIR/maildir
#   SMTP 127.0.0.1:10025, no AUTH, each received message stored as a file in $DIR/smtp/new
#   daytime 127.0.0.1:10013, one line with the current UTC time ("yyyy-mm-ddThh:mm:ssZ")
# DIR is /tmp/littletranslate-mail unless given as the first argument.
set -eu
DIR=${1:-/tmp/littletranslate-mail}
# The ids of the servers this script started last time are kept beside DIR, and only those end.
PIDS=$DIR.pids
[ -f "$PIDS" ] && kill $(cat "$PIDS") 2>/dev/null || true
for i in $(seq 50); do  # until the servers stopped above have let go of their ports
  (exec 3<>/dev/tcp/127.0.0.1/10110) 2>/dev/null || (exec 3<>/dev/tcp/127.0.0.1/10025) 2>/dev/null || break
  sleep 0.2
done
rm -rf "$DIR"
mkdir -p "$DIR/run" "$DIR/maildir/new" "$DIR/maildir/cur" "$DIR/maildir/tmp" "$DIR/smtp/new" "$DIR/smtp/cur" "$DIR/smtp/tmp"
chown -R nobody:nogroup "$DIR/maildir"
chmod -R a+rwx "$DIR/maildir" "$DIR/smtp"
echo "user:{PLAIN}secret:65534:65534::$DIR/maildir" > "$DIR/passwd"
cat > "$DIR/dovecot.conf" <<CONF
protocols = pop3
listen = 127.0.0.1
base_dir = $DIR/run
ssl = no
disable_plaintext_auth = no
auth_mechanisms = plain
log_path = $DIR/dovecot.log
mail_location = maildir:$DIR/maildir
pop3_uidl_format = %f
passdb {
  driver = passwd-file
  args = $DIR/passwd
}
userdb {
  driver = passwd-file
  args = $DIR/passwd
}
service pop3-login {
  inet_listener pop3 {
    address = 127.0.0.1
    port = 10110
  }
}
service anvil {
  chroot =
}
service imap-login {
  chroot =
}
service pop3-login {
  chroot =
}
CONF
setsid /usr/sbin/dovecot -F -c "$DIR/dovecot.conf" > "$DIR/dovecot.out" 2>&1 < /dev/null &
echo $! > "$PIDS"
setsid socat TCP-LISTEN:10013,bind=127.0.0.1,reuseaddr,fork SYSTEM:'date -u +%FT%TZ' < /dev/null > /dev/null 2>&1 &
echo $! >> "$PIDS"
setsid /usr/bin/python3 -m aiosmtpd -n -l 127.0.0.1:10025 -c aiosmtpd.handlers.Mailbox "$DIR/smtp" > "$DIR/smtp.out" 2>&1 < /dev/null &
echo $! >> "$PIDS"
for i in $(seq 50); do
  (exec 3<>/dev/tcp/127.0.0.1/10110) 2>/dev/null && (exec 3<>/dev/tcp/127.0.0.1/10025) 2>/dev/null &&
    (exec 3<>/dev/tcp/127.0.0.1/10013) 2>/dev/null && exit 0
  sleep 0.2
done
echo "servers did not start" >&2; cat "$DIR"/*.out "$DIR/dovecot.log" >&2 2>/dev/null; exit 1
