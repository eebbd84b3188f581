#!/usr/bin/env bash
# Starts what the program and its tests use: the PostgreSQL database, the SMTP stand-in for the
# host "Mailer" (certificate made here and trusted by Mono) and the user service stand-in.
# Mail received lands in .run/mail.
set -e
cd "$(dirname "$0")/.."
run=$PWD/.run
mkdir -p "$run/mail"
bash scripts/database.sh
grep -qw Mailer /etc/hosts || echo "127.0.0.1 Mailer" >> /etc/hosts
if [ ! -f "$run/mailer.pfx" ]; then
  openssl req -x509 -newkey rsa:2048 -nodes -days 365 -subj "/CN=Mailer" -addext "subjectAltName=DNS:Mailer" \
    -keyout "$run/mailer.key" -out "$run/mailer.pem" 2>/dev/null
  openssl pkcs12 -export -in "$run/mailer.pem" -inkey "$run/mailer.key" -out "$run/mailer.pfx" -passout pass:mailer \
    -certpbe PBE-SHA1-3DES -keypbe PBE-SHA1-3DES -macalg sha1
  cert-sync --quiet --user "$run/mailer.pem"
fi
dotnet build -v q -nologo stubs/smtp/SmtpStub.vbproj >/dev/null
dotnet build -v q -nologo stubs/users/UsersStub.vbproj >/dev/null
pkill -f SmtpStub.exe || true
pkill -f UsersStub.exe || true
nohup mono stubs/smtp/bin/Debug/net48/SmtpStub.exe "$run/mailer.pfx" mailer "$run/mail" > "$run/smtp.log" 2>&1 &
nohup mono stubs/users/bin/Debug/net48/UsersStub.exe http://127.0.0.1:8085/users/ > "$run/users.log" 2>&1 &
sleep 2
