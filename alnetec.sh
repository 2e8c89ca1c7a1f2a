#!/usr/bin/env bash
# Installs and starts what AlneTec needs on this machine, then starts the program or runs the tests.
#   bash alnetec.sh        build and start the program (login window)
#   bash alnetec.sh test   build and run the tests
set -e
cd "$(dirname "$0")"
if ! command -v mono >/dev/null || ! command -v mysqld >/dev/null || ! command -v Xvfb >/dev/null; then
  apt-get update
  DEBIAN_FRONTEND=noninteractive apt-get install -y mono-complete mariadb-server xvfb
fi
if ! mysqladmin ping >/dev/null 2>&1; then
  mkdir -p /run/mysqld && chown mysql:mysql /run/mysqld
  (mysqld_safe >/dev/null 2>&1 &)
  for i in $(seq 30); do mysqladmin ping >/dev/null 2>&1 && break; sleep 1; done
fi
mysql -e 'use alnetec' 2>/dev/null || mysql < src/veritabani.sql
if [ -z "$DISPLAY" ]; then
  (Xvfb :99 -screen 0 1280x1024x24 >/dev/null 2>&1 &)
  export DISPLAY=:99
fi
dotnet build stubs -v q -nologo
# SMTP stand-in on mail.posta.example:587 with a trusted certificate; each mail lands in /tmp/alnetec/posta.
p=/tmp/alnetec
if [ ! -f $p/posta.pfx ]; then
  mkdir -p $p
  openssl req -x509 -newkey rsa:2048 -nodes -days 3650 -keyout $p/posta.key -out $p/posta.pem -subj /CN=mail.posta.example -addext subjectAltName=DNS:mail.posta.example 2>/dev/null
  openssl pkcs12 -export -legacy -in $p/posta.pem -inkey $p/posta.key -out $p/posta.pfx -passout pass:
  cp $p/posta.pem /usr/local/share/ca-certificates/alnetec-posta.crt
  update-ca-certificates >/dev/null
  cert-sync /etc/ssl/certs/ca-certificates.crt >/dev/null
fi
grep -q mail.posta.example /etc/hosts || echo '127.0.0.1 mail.posta.example' >> /etc/hosts
: 2>/dev/null </dev/tcp/127.0.0.1/587 || (mono stubs/bin/Debug/net48/stubs.exe smtp 587 $p/posta.pfx $p/posta >>$p/smtp.log 2>&1 &)
if [ "$1" = test ]; then
  dotnet build tests -v q -nologo
  cd tests/bin/Debug/net48
  paketler=$(dotnet nuget locals global-packages -l | sed 's/^global-packages: //')
  exec mono "$paketler/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe" AlneTec.Tests.dll -parallel none
fi
curl -s localhost:8081 >/dev/null || (mono stubs/bin/Debug/net48/stubs.exe ip 8081 >/dev/null 2>&1 &)
dotnet build src -v q -nologo
cd src/bin/Debug/net48
exec mono AlneTec.exe
