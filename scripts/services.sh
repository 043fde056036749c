# Starts and stops a private PostgreSQL cluster and the site (nginx in front of
# fastcgi-mono-server4, serving src/), all in one folder of the run. Sourced by test.sh and start.sh.
ROOT=$(cd "$(dirname "${BASH_SOURCE[0]}")/.." && pwd)
source "$ROOT/scripts/settings.sh"
PG_BIN=/usr/lib/postgresql/15/bin
RUN_DIR=$(mktemp -d /tmp/melvotor.XXXXXX)
chmod 755 "$RUN_DIR"
PIDS=()

# PostgreSQL refuses to run as root: the cluster belongs to the user postgres then.
as_db_owner() {
    if [ "$(id -u)" = 0 ]; then runuser -u postgres -- "$@"; else "$@"; fi
}

wait_for_port() {
    for _ in $(seq 1 100); do
        (exec 3<>"/dev/tcp/127.0.0.1/$1") 2>/dev/null && return 0
        sleep 0.2
    done
    echo "nothing answers on port $1" >&2
    return 1
}

# start_database FILE...: a new cluster with the database DB_NAME, loaded with the SQL files.
start_database() {
    mkdir "$RUN_DIR/db"
    [ "$(id -u)" = 0 ] && chown postgres "$RUN_DIR/db"
    as_db_owner "$PG_BIN/initdb" -D "$RUN_DIR/db" -A trust -U postgres >/dev/null
    as_db_owner "$PG_BIN/pg_ctl" -D "$RUN_DIR/db" -l "$RUN_DIR/db/server.log" -w \
        -o "-p $DB_PORT -k $RUN_DIR/db -c listen_addresses=localhost" start >/dev/null
    psql -q -h localhost -p "$DB_PORT" -U postgres -c "CREATE DATABASE $DB_NAME"
    for file in "$@"; do
        psql -q -v ON_ERROR_STOP=1 -h localhost -p "$DB_PORT" -U postgres -d "$DB_NAME" -f "$file"
    done
}

start_site() {
    cat > "$RUN_DIR/nginx.conf" <<CONF
daemon off;
user root;
pid $RUN_DIR/nginx.pid;
error_log $RUN_DIR/nginx-error.log;
events {}
http {
    access_log off;
    client_body_temp_path $RUN_DIR/nginx-body;
    fastcgi_temp_path $RUN_DIR/nginx-fastcgi;
    proxy_temp_path $RUN_DIR/nginx-proxy;
    uwsgi_temp_path $RUN_DIR/nginx-uwsgi;
    scgi_temp_path $RUN_DIR/nginx-scgi;
    server {
        listen 127.0.0.1:$SITE_PORT;
        root $ROOT/src;
        location / {
            fastcgi_pass 127.0.0.1:$FASTCGI_PORT;
            include /etc/nginx/fastcgi_params;
            fastcgi_param PATH_INFO "";
            fastcgi_param SCRIPT_FILENAME \$document_root\$fastcgi_script_name;
        }
    }
}
CONF
    fastcgi-mono-server4 /applications=/:"$ROOT/src" /socket=tcp:127.0.0.1:$FASTCGI_PORT >"$RUN_DIR/fastcgi.log" 2>&1 &
    PIDS+=($!)
    nginx -c "$RUN_DIR/nginx.conf" -p "$RUN_DIR" 2>>"$RUN_DIR/nginx-error.log" &
    PIDS+=($!)
    wait_for_port "$FASTCGI_PORT" && wait_for_port "$SITE_PORT"
}

# Runs under set -e from an EXIT trap: a child that is already gone must not cut the rest short.
stop_services() {
    [ ${#PIDS[@]} -eq 0 ] || kill "${PIDS[@]}" 2>/dev/null || true
    [ ! -f "$RUN_DIR/db/postmaster.pid" ] || as_db_owner "$PG_BIN/pg_ctl" -D "$RUN_DIR/db" -m fast -w stop >/dev/null || true
    wait 2>/dev/null || true
    rm -rf "$RUN_DIR"
}
