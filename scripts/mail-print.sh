#!/bin/bash
# Mail server and PDF printer for DTE Pro on this machine. Run as root; idempotent.
# - Mail: exim (Debian's exim4-daemon-light) on 127.0.0.1:587 offering STARTTLS with a certificate for
#   "localhost" from the local CA run/ca/ca.{crt,key}; after STARTTLS it accepts AUTH PLAIN/LOGIN of
#   ventas@dtepro.local / correolocal and stores every message, whatever its recipient, in the Maildir
#   run/mail (run/mail/new/: one file per message, attachments included; open it with any mail reader).
#   (OpenSMTPD 6.8 of Debian 12 fails every STARTTLS under OpenSSL 3: its privsep key engine finds no key.)
# - Printing: cupsd with cups-pdf; queue "PDF" is the default printer and writes its PDFs to run/print.
set -e
ROOT=$(cd "$(dirname "$0")/.." && pwd)
RUN=$ROOT/run
CA=$RUN/ca
export DEBIAN_FRONTEND=noninteractive

paquetes="exim4-daemon-light cups printer-driver-cups-pdf openssl ca-certificates"
faltan=$(for p in $paquetes; do dpkg -s "$p" 2>/dev/null | grep -q "^Status: install ok installed" || echo "$p"; done)
if [ -n "$faltan" ]; then apt-get update -qq && apt-get install -y -qq $faltan >/dev/null; fi

# Certificate for "localhost" (run/ca/correo.*) from the local CA that scripts/standins.sh makes and
# trusts (system and Mono); run that script first.
mkdir -p "$RUN/print"
bash "$ROOT/scripts/standins.sh" cert correo localhost >/dev/null
cmp -s "$CA/correo.crt" /etc/exim4/dtepro-correo.crt && cmp -s "$CA/correo.key" /etc/exim4/dtepro-correo.key \
  || rm -f /etc/exim4/dtepro.conf.run   # a new certificate: a running exim re-reads it below
install -m 644 "$CA/correo.crt" /etc/exim4/dtepro-correo.crt
install -m 640 -g Debian-exim "$CA/correo.key" /etc/exim4/dtepro-correo.key

# Maildir, written by the unprivileged user dtepromail (exim never delivers as root). If that user cannot
# reach the run folder (a checkout under a private home), run/mail points to /var/mail/dtepro instead.
id dtepromail >/dev/null 2>&1 || useradd -r -M -d /nonexistent -s /usr/sbin/nologin dtepromail
[ -L "$RUN/mail" ] || mkdir -p "$RUN/mail"
chown dtepromail "$RUN/mail/"
if ! runuser -u dtepromail -- test -w "$RUN/mail/" -a -x "$RUN/mail/"; then
  mkdir -p /var/mail/dtepro && chown dtepromail /var/mail/dtepro
  rmdir "$RUN/mail" 2>/dev/null || true
  [ -e "$RUN/mail" ] || ln -s /var/mail/dtepro "$RUN/mail"
fi
BUZON=$(readlink -f "$RUN/mail")

CONF=/etc/exim4/dtepro.conf
PID=/run/exim4/dtepro.pid
cat > "$CONF.new" <<EOF
# Written by scripts/mail-print.sh of DTE Pro: mail server on 127.0.0.1:587 storing every message in $BUZON.
primary_hostname = localhost
local_interfaces = 127.0.0.1
daemon_smtp_ports = 587
pid_file_path = $PID
tls_advertise_hosts = *
tls_certificate = /etc/exim4/dtepro-correo.crt
tls_privatekey = /etc/exim4/dtepro-correo.key
auth_advertise_hosts = \${if eq{\$tls_in_cipher}{}{}{*}}
acl_smtp_rcpt = acl_rcpt
host_lookup =
rfc1413_hosts =
keep_environment =

begin acl
acl_rcpt:
  accept authenticated = *
  deny message = Autenticacion requerida

begin routers
guardar:
  driver = accept
  transport = buzon

begin transports
buzon:
  driver = appendfile
  directory = $BUZON
  maildir_format
  create_directory
  directory_mode = 0755
  mode = 0644
  user = dtepromail
  envelope_to_add
  return_path_add
  delivery_date_add

begin retry
* * F,1h,1m

begin authenticators
plain:
  driver = plaintext
  public_name = PLAIN
  server_prompts = :
  server_condition = \${if and{{eq{\$auth2}{ventas@dtepro.local}}{eq{\$auth3}{correolocal}}}}
  server_set_id = \$auth2
login:
  driver = plaintext
  public_name = LOGIN
  server_prompts = Username:: : Password::
  server_condition = \${if and{{eq{\$auth1}{ventas@dtepro.local}}{eq{\$auth2}{correolocal}}}}
  server_set_id = \$auth1
EOF
# A config named in trusted_configs keeps exim's root privilege under -C.
grep -qxF "$CONF" /etc/exim4/trusted_configs 2>/dev/null || echo "$CONF" >> /etc/exim4/trusted_configs
mv "$CONF.new" "$CONF"
exim4 -C "$CONF" -bV >/dev/null
if [ -s "$PID" ] && [ "$(cat "/proc/$(cat "$PID")/comm" 2>/dev/null)" = exim4 ]; then
  cmp -s "$CONF" "$CONF.run" || kill -HUP "$(cat "$PID")"   # running: re-read a changed config or certificate
else
  mkdir -p /run/exim4 /var/log/exim4 && chown Debian-exim /run/exim4 /var/log/exim4
  exim4 -C "$CONF" -bd -q1m
fi
cp "$CONF" "$CONF.run"

# Printing: cups-pdf writes into run/print, cupsd runs, queue "PDF" is the default printer.
sed -i -e '/^#\?Out /d' -e '/^#\?AnonDirName /d' -e '/^#\?AnonUMask /d' -e '/^#\?UserUMask /d' /etc/cups/cups-pdf.conf
printf 'Out %s\nAnonDirName %s\nAnonUMask 0022\nUserUMask 0022\n' "$RUN/print" "$RUN/print" >> /etc/cups/cups-pdf.conf
chmod 1777 "$RUN/print"
if [ "$(lpstat -r 2>/dev/null)" != "scheduler is running" ]; then
  mkdir -p /run/cups
  cupsd
  for i in $(seq 100); do [ "$(lpstat -r 2>/dev/null)" = "scheduler is running" ] && break; sleep 0.1; done
fi
lpstat -p PDF >/dev/null 2>&1 || lpadmin -p PDF -E -v cups-pdf:/ -P /usr/share/ppd/cups-pdf/CUPS-PDF_opt.ppd 2>/dev/null
cupsenable PDF && cupsaccept PDF
[ "$(lpstat -d 2>/dev/null)" = "system default destination: PDF" ] || lpadmin -d PDF
lpoptions -d PDF >/dev/null

for i in $(seq 50); do (exec 3<>/dev/tcp/127.0.0.1/587) 2>/dev/null && break; sleep 0.1; done
(exec 3<>/dev/tcp/127.0.0.1/587) 2>/dev/null || { echo "mail-print.sh: no mail server on 127.0.0.1:587" >&2; exit 1; }
echo "correo: 127.0.0.1:587 (STARTTLS, ventas@dtepro.local) -> $RUN/mail/new; impresora PDF (predeterminada) -> $RUN/print"
