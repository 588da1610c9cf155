#!/bin/bash
# Starts the stand-in servers for EvviVex and Update on this machine (see README, "Stand-ins"):
# one MariaDB on 127.0.0.1:3306 for the IBM i, the local SQL Server database and the MySQL servers,
# the host names the code names mapped to 127.0.0.1, the HTTP stand-in, and a PDF printer on CUPS.
# Safe to run again: a running server is kept, the SQL is loaded afresh.
set -e
here=$(cd "$(dirname "$0")" && pwd)
root=$(dirname "$here")
data=${EVVIVEX_DB_DIR:-/tmp/evvivex-mariadb}
sock=$data/mysqld.sock

for h in as400.example edge.example msgboard.example updates.example www.vendor.example legacy.example \
         build.example licensing.example eta.example mysql.example docs.example helpdesk.example; do
  grep -qE "^127\.0\.0\.1[[:space:]].*\b$h\b" /etc/hosts || echo "127.0.0.1 $h" >> /etc/hosts
done

if ! mariadb-admin --socket="$sock" -uroot ping >/dev/null 2>&1; then
  if [ ! -d "$data/mysql" ]; then
    mkdir -p "$data"
    mariadb-install-db --no-defaults --user="$(id -un)" --datadir="$data" \
      --lower-case-table-names=1 --auth-root-authentication-method=socket >/dev/null
  fi
  mariadbd --no-defaults --user="$(id -un)" --datadir="$data" --socket="$sock" \
    --pid-file="$data/mysqld.pid" --port=3306 --bind-address=127.0.0.1 \
    --lower-case-table-names=1 --log-error="$data/error.log" >/dev/null 2>&1 &
  for i in $(seq 1 60); do
    mariadb-admin --socket="$sock" -uroot ping >/dev/null 2>&1 && break
    sleep 1
  done
fi

for f in "$here"/sql/*.sql "$root"/001_EvviVex/src/Data.sql; do
  [ -f "$f" ] && mariadb --socket="$sock" -uroot < "$f"
done

# HTTP stand-in on port 80: the update server (files under $http/www) and the message-board scripts.
http=${EVVIVEX_HTTP_DIR:-/tmp/evvivex-http}
exe=$here/http/bin/Debug/net48/HttpStandIn.exe
mkdir -p "$http/www/CMS" "$http/uploads"
[ "$exe" -nt "$here/http/HttpStandIn.vb" ] ||
  dotnet build "$here/http/HttpStandIn.vbproj" -nologo -v q >"$http/build.log" || { cat "$http/build.log"; exit 1; }
bin=$root/001_EvviVex/src/bin/Debug/net48
[ -f "$bin/EvviVex.exe" ] && cp -u "$bin/EvviVex.exe" "$http/www/CMS/"
[ -f "$http/www/CMS/cmsnotifier.exe" ] || echo "placeholder: the notifier program is not part of this repository" > "$http/www/CMS/cmsnotifier.exe"
[ -f "$http/www/CMS/rlsdoc.csv" ] || echo "release,document" > "$http/www/CMS/rlsdoc.csv"
[ -f "$http/www/CMS/queuedoc.csv" ] || echo "queue,document" > "$http/www/CMS/queuedoc.csv"
for d in Test beta test2; do ln -sfn . "$http/www/CMS/$d"; done
if ! { [ -f "$http/pid" ] && kill -0 "$(cat "$http/pid")" 2>/dev/null; }; then
  setsid mono "$exe" "$http/www" "$http/uploads" </dev/null >"$http/log" 2>&1 &
  echo $! > "$http/pid"
  for i in $(seq 1 30); do
    (exec 3<>/dev/tcp/127.0.0.1/80) 2>/dev/null && break
    sleep 0.5
  done
fi
# Printer: the CUPS server with a PDF printer "PDF" (cups-pdf), the default; printed pages land in ~/PDF.
need=""
for p in cups printer-driver-cups-pdf; do dpkg -s "$p" >/dev/null 2>&1 || need="$need $p"; done
[ -z "$need" ] || { apt-get update -qq && DEBIAN_FRONTEND=noninteractive apt-get install -y -qq $need >/dev/null; }
if ! lpstat -r 2>/dev/null | grep -q "is running"; then
  cupsd
  for i in $(seq 1 30); do lpstat -r 2>/dev/null | grep -q "is running" && break; sleep 0.5; done
fi
lpstat -p PDF >/dev/null 2>&1 || lpadmin -p PDF -v cups-pdf:/ -E -P /usr/share/ppd/cups-pdf/CUPS-PDF_opt.ppd 2>/dev/null
lpadmin -d PDF
echo "stand-ins ready"
