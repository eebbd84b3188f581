#!/usr/bin/env bash
# Starts what the program and its tests use: the PostgreSQL database, the SMTP stand-in for the
# host "Mailer" (its certificate made once a machine, in ~/.local/share/machines-mailer, and
# trusted by Mono) and the user service stand-in.
# Mail received lands in .run/mail.
set -e
cd "$(dirname "$0")/.."
run=$PWD/.run
mkdir -p "$run/mail"
bash scripts/database.sh
grep -qw Mailer /etc/hosts || echo "127.0.0.1 Mailer" >> /etc/hosts
# One certificate a machine: Mono's trust store keeps a single Mailer certificate well.
certs=${XDG_DATA_HOME:-$HOME/.local/share}/machines-mailer
if [ ! -f "$certs/mailer.pfx" ]; then
  mkdir -p "$certs"
  openssl req -x509 -newkey rsa:2048 -nodes -days 3650 -subj "/CN=Mailer" -addext "subjectAltName=DNS:Mailer" \
    -keyout "$certs/mailer.key" -out "$certs/mailer.pem" 2>/dev/null
  openssl pkcs12 -export -in "$certs/mailer.pem" -inkey "$certs/mailer.key" -out "$certs/mailer.pfx" -passout pass:mailer \
    -certpbe PBE-SHA1-3DES -keypbe PBE-SHA1-3DES -macalg sha1
fi
cert-sync --quiet --user "$certs/mailer.pem"
dotnet build -v q -nologo stubs/smtp/SmtpStub.vbproj >/dev/null
dotnet build -v q -nologo stubs/users/UsersStub.vbproj >/dev/null
pkill -f SmtpStub.exe || true
pkill -f UsersStub.exe || true
nohup mono stubs/smtp/bin/Debug/net48/SmtpStub.exe "$certs/mailer.pfx" mailer "$run/mail" > "$run/smtp.log" 2>&1 &
nohup mono stubs/users/bin/Debug/net48/UsersStub.exe http://127.0.0.1:8085/users/ > "$run/users.log" 2>&1 &
sleep 2
