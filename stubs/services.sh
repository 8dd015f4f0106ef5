#!/bin/bash
# Starts what the devices and outside services of WelroRen need on this machine: CUPS with its PDF
# printer (the printer the program prints to) and stubs/ServicesStandIn (CEP services, updater site
# over https, internet check, ticket panel, SMTP). Usage: stubs/services.sh RUN_FOLDER. Prints the pid
# of the services stand-in when it started one.
set -e
run="$1"; root="$(cd "$(dirname "$0")/.." && pwd)"
command -v cupsd >/dev/null || apt-get install -y -qq cups printer-driver-cups-pdf >/dev/null
pgrep -x cupsd >/dev/null || cupsd
for i in $(seq 1 50); do lpstat -r 2>/dev/null | grep -q "is running" && break; sleep 0.2; done
lpstat -v PDF >/dev/null 2>&1 || lpadmin -p PDF -v cups-pdf:/ -m lsb/usr/cups-pdf/CUPS-PDF_opt.ppd -E 2>/dev/null
lpadmin -d PDF
[ -f "$root/out/services/ServicesStandIn.dll" ] || dotnet build "$root/stubs/ServicesStandIn" -nologo -v q -o "$root/out/services" >/dev/null
# The updater's https: a certificate for its host (not a CA), made once, that Mono trusts for this user.
cert="$root/out/services/www.peldavio.example"
[ -f "$cert.crt" ] || openssl req -x509 -newkey rsa:2048 -nodes -days 3650 -subj /CN=www.peldavio.example \
  -addext subjectAltName=DNS:www.peldavio.example -addext basicConstraints=critical,CA:FALSE -keyout "$cert.key" -out "$cert.crt" 2>/dev/null
trust="${XDG_CONFIG_HOME:-$HOME/.config}/.mono/new-certs/Trust"; mkdir -p "$trust"
cp "$cert.crt" "$trust/$(openssl x509 -hash -noout -in "$cert.crt").0"
mkdir -p "$run/www/www.peldavio.example/Updater/WelroRen"
cp "$root/src/bin/Debug/net48/WelroRen.exe" "$run/www/www.peldavio.example/Updater/WelroRen/WelroRen.zip"
if ! (exec 3<>/dev/tcp/127.0.0.1/18080) 2>/dev/null; then
  dotnet "$root/out/services/ServicesStandIn.dll" --www "$run/www" --out "$run" > "$run/services.log" 2>&1 &
  echo $!
  for i in $(seq 1 100); do grep -q listening "$run/services.log" && break; sleep 0.2; done
fi
