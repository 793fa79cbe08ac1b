#!/usr/bin/env bash
# Starts the site on 127.0.0.1: nginx in front of fastcgi-mono-server4. `start.sh stop` stops both.
# SITE_PORT (default 8080) is the web port; the FastCGI backend listens on SITE_PORT + 1.
set -euo pipefail
cd "$(dirname "$0")"
root=$(pwd)
port=${SITE_PORT:-8080}
run="$root/.run/$port"
stop() {
  for f in "$run/nginx.pid" "$run/mono.pid"; do
    [ -f "$f" ] && kill "$(cat "$f")" 2>/dev/null || true
    rm -f "$f"
  done
}
if [ "${1:-}" = "stop" ]; then stop; exit 0; fi
stop
[ -f bin/SeldeTia.dll ] && [ -z "$(find . -name '*.vb' -newer bin/SeldeTia.dll -not -path './tests/*' | head -1)" ] || bash build.sh
mkdir -p App_Data "$run"
[ -f App_Data/enterprise.db ] || sqlite3 App_Data/enterprise.db < schema.sql
cat > "$run/nginx.conf" <<CONF
pid $run/nginx.pid;
error_log $run/nginx-error.log;
events {}
http {
  access_log off;
  client_body_temp_path $run;
  fastcgi_temp_path $run;
  client_max_body_size 10m;
  server {
    listen 127.0.0.1:$port;
    root $root;
    index Default.aspx;
    location ~ /(bin|obj|App_Data|\.git|\.run)/ { deny all; }
    location / {
      include /etc/nginx/fastcgi_params;
      fastcgi_param SCRIPT_FILENAME \$document_root\$fastcgi_script_name;
      fastcgi_param PATH_INFO "";
      fastcgi_pass 127.0.0.1:$((port + 1));
    }
  }
}
CONF
export MONO_IOMAP=all
# Each instance compiles its markup in its own temp folder, so sites on other ports don't disturb it.
export TMPDIR="$run/tmp"
mkdir -p "$TMPDIR"
nohup fastcgi-mono-server4 /applications=/:"$root"/ /socket=tcp:127.0.0.1:$((port + 1)) > "$run/mono.log" 2>&1 &
echo $! > "$run/mono.pid"
nginx -c "$run/nginx.conf"
# The site has no start page of its own: each part's first page.
for page in 001_ZenvoVo/src/UI/ShowRecruitingCurrentOpeningsTablePage.aspx 002_SeldeTia/src/UI/ShowIssueTablePage.aspx \
    003_CyveNia/src/UI/ShowCustomerTablePage.aspx 004_GalveTor/src/UI/ShowInventoryOnhandTablePage.aspx; do
  echo "http://127.0.0.1:$port/$page"
done
