# Steps shared by scripts/test.sh and scripts/start.sh: install what is missing, build, database, site.
set -euo pipefail
ROOT=$(cd "$(dirname "${BASH_SOURCE[0]}")/.." && pwd)
export MONO_IOMAP=all

install_missing() {
    local missing=""
    for p in mono-runtime mono-devel mono-fastcgi-server4 libmono-system-web4.0-cil libmono-system-web-extensions4.0-cil \
             libmono-system-data4.0-cil libmono-system-xml4.0-cil nginx-light postgresql unixodbc odbc-postgresql; do
        dpkg -s "$p" >/dev/null 2>&1 || missing="$missing $p"
    done
    if [ -n "$missing" ]; then
        apt-get update -qq
        DEBIAN_FRONTEND=noninteractive apt-get install -y -qq $missing >/dev/null
    fi
    (cd "$ROOT" && npm install --no-audit --no-fund --silent)
}

build() {
    dotnet build "$ROOT/src/App.vbproj" -c Release -nologo -v q
}

# make_database NAME DATA_FILE: (re)creates the database with the schema and the data file.
make_database() {
    pg_ctlcluster 15 main status >/dev/null 2>&1 || pg_ctlcluster 15 main start
    su postgres -c "psql -q -c \"DO \\\$\\\$ BEGIN CREATE ROLE eclaim LOGIN PASSWORD 'eclaim'; EXCEPTION WHEN duplicate_object THEN NULL; END \\\$\\\$\"" 
    su postgres -c "dropdb --if-exists $1 && createdb -O eclaim $1"
    PGPASSWORD=eclaim psql -q -v ON_ERROR_STOP=1 -h 127.0.0.1 -U eclaim -d "$1" -f "$ROOT/db/schema.sql" -f "$2"
}

# start_site RUN_DIR PORT DATABASE INBOX: lays the site out in RUN_DIR/site and serves it on 127.0.0.1:PORT.
start_site() {
    local run=$1 port=$2 site=$1/site
    stop_site "$run"
    rm -rf "$site" && mkdir -p "$run/tmp" && cp -r "$ROOT/src/Site" "$site"
    cp "$ROOT/src/bin/Release/net48/App.dll" "$site/bin/"
    mkdir -p "$site/Insurance/ReportFolder/RAFiles" "$site/Scripts" "$site/jqueryui/css/cupertino"
    cp "$ROOT/node_modules/jquery/jquery.min.js" "$ROOT/node_modules/jquery-ui-dist/jquery-ui.min.js" "$site/Scripts/"
    cp -r "$ROOT/node_modules/jquery-ui-built-themes/cupertino/images" "$site/jqueryui/css/cupertino/"
    cp "$ROOT/node_modules/jquery-ui-built-themes/cupertino/jquery-ui.min.css" "$site/jqueryui/css/cupertino/jquery-ui-1.10.0.custom.css"
    sed -i "s|Database=eclaim;|Database=$3;|; s|value=\"stubs/inbox\"|value=\"$4\"|" "$site/web.config"
    cat > "$run/nginx.conf" <<EOF
daemon on;
pid $run/nginx.pid;
error_log $run/nginx-error.log;
events {}
http {
    access_log off;
    client_max_body_size 20m;
    client_body_temp_path $run/tmp/body;
    fastcgi_temp_path $run/tmp/fastcgi;
    proxy_temp_path $run/tmp/proxy;
    uwsgi_temp_path $run/tmp/uwsgi;
    scgi_temp_path $run/tmp/scgi;
    server {
        listen 127.0.0.1:$port;
        root $site;
        location / {
            fastcgi_pass 127.0.0.1:$((port + 1000));
            include /etc/nginx/fastcgi_params;
            fastcgi_param PATH_INFO "";
            fastcgi_param SCRIPT_FILENAME \$document_root\$fastcgi_script_name;
        }
    }
}
EOF
    setsid fastcgi-mono-server4 /applications=/:"$site" /socket=tcp:127.0.0.1:$((port + 1000)) > "$run/fastcgi.log" 2>&1 &
    echo $! > "$run/fastcgi.pid"
    nginx -c "$run/nginx.conf"
    for _ in $(seq 60); do
        curl -fs -o /dev/null "http://127.0.0.1:$port/Login.aspx" && return 0
        sleep 1
    done
    echo "the site did not answer on port $port; see $run/fastcgi.log" >&2
    return 1
}

stop_site() {
    [ -f "$1/nginx.pid" ] && kill "$(cat "$1/nginx.pid")" 2>/dev/null || true
    [ -f "$1/fastcgi.pid" ] && kill -- -"$(cat "$1/fastcgi.pid")" 2>/dev/null || true
    rm -f "$1/nginx.pid" "$1/fastcgi.pid"
}
