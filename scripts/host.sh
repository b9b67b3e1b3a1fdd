# Functions that install, build and host the Dental Ordering Summary page on this machine:
# PostgreSQL, an FTP server on the patient file store, Mono's FastCGI server and nginx, all on
# 127.0.0.1. Sourced by start.sh and tests/run.sh; each process they start is stopped by its id.

REPO=$(cd "$(dirname "${BASH_SOURCE[0]}")/.." && pwd)
PIDS=()
STARTED_DB=""

install_deps() {
    local missing=()
    command -v mono >/dev/null || missing+=(mono-runtime mono-devel)
    command -v fastcgi-mono-server4 >/dev/null || missing+=(mono-fastcgi-server4)
    command -v nginx >/dev/null || missing+=(nginx-light)
    /usr/bin/python3 -c 'import pyftpdlib' 2>/dev/null || missing+=(python3-pyftpdlib)
    command -v pg_ctlcluster >/dev/null || missing+=(postgresql)
    if [ ${#missing[@]} -gt 0 ]; then
        apt-get update -q && DEBIAN_FRONTEND=noninteractive apt-get install -y -q --no-install-recommends "${missing[@]}"
    fi
    [ -d "$REPO/node_modules/jquery" ] || (cd "$REPO" && npm ci --no-audit --no-fund)
}

build() {
    dotnet build "$REPO/src/App.vbproj" -nologo -v q
}

start_pg() {
    if ! pg_lsclusters -h | grep -q ' online'; then
        pg_ctlcluster 15 main start
        STARTED_DB=1
    fi
    psql_admin -tAc "SELECT 1 FROM pg_roles WHERE rolname = 'dental'" | grep -q 1 ||
        psql_admin -c "CREATE ROLE dental LOGIN PASSWORD 'dental'"
}

# create_db NAME DATA_FILE HTTP_URL FTP_URL: when database NAME is new, creates it with the
# schema and the given data, whose file store is at HTTP_URL and FTP_URL.
create_db() {
    if ! psql_admin -tAc "SELECT 1 FROM pg_database WHERE datname = '$1'" | grep -q 1; then
        psql_admin -c "CREATE DATABASE $1 OWNER dental"
        PGPASSWORD=dental psql -q -h 127.0.0.1 -U dental -d "$1" -v ON_ERROR_STOP=1 \
            -v http_url="$3" -v ftp_url="$4" -f "$REPO/db/schema.sql" -f "$2"
    fi
}

psql_admin() {
    runuser -u postgres -- psql -q -d postgres "$@"
}

# put_in_store STORE PATH...: a blank chart image at PatientDocs/PATH of the file store STORE.
put_in_store() {
    local store=$1 file
    shift
    for file in "$@"; do
        mkdir -p "$store/PatientDocs/$(dirname "$file")"
        cp "$REPO/src/Documents/Temp/UpperBuccal.png" "$store/PatientDocs/$file"
    done
}

# start_ftp DIR PORT: the patient file store over FTP, user and password "dental".
start_ftp() {
    /usr/bin/python3 "$REPO/scripts/ftp_server.py" "$1" "$2" dental dental >"$RUN/ftp.log" 2>&1 &
    PIDS+=($!)
}

# start_site ROOT HTTP_PORT FCGI_PORT STORE: Mono's FastCGI server on the site ROOT, behind
# nginx, which also serves the file store STORE under /files/ and jQuery under /jquery/.
start_site() {
    local root=$1 http_port=$2 fcgi_port=$3 store=$4
    MONO_IOMAP=all fastcgi-mono-server4 /applications=/:"$root" /socket=tcp:127.0.0.1:"$fcgi_port" \
        >"$RUN/fastcgi.log" 2>&1 &
    PIDS+=($!)
    mkdir -p "$RUN/nginx"
    cat >"$RUN/nginx/nginx.conf" <<CONF
user root;
worker_processes 1;
daemon off;
pid $RUN/nginx/nginx.pid;
error_log $RUN/nginx/error.log;
events {}
http {
    include /etc/nginx/mime.types;
    access_log off;
    client_body_temp_path $RUN/nginx/body;
    fastcgi_temp_path $RUN/nginx/fastcgi;
    proxy_temp_path $RUN/nginx/proxy;
    uwsgi_temp_path $RUN/nginx/uwsgi;
    scgi_temp_path $RUN/nginx/scgi;
    server {
        listen 127.0.0.1:$http_port;
        root $root;
        location /files/ { alias $store/; }
        location /jquery/ { alias $REPO/node_modules/jquery/dist/; }
        location ~ \.(aspx|axd)\$ {
            include /etc/nginx/fastcgi_params;
            fastcgi_param PATH_INFO "";
            fastcgi_param SCRIPT_FILENAME \$document_root\$fastcgi_script_name;
            fastcgi_pass 127.0.0.1:$fcgi_port;
        }
    }
}
CONF
    nginx -c "$RUN/nginx/nginx.conf" &
    PIDS+=($!)
    # The first request compiles nothing but starts the application; wait for it.
    for _ in $(seq 60); do
        curl -s -o /dev/null "http://127.0.0.1:$http_port/EMR/DentalOrderingSummary.aspx" && return 0
        sleep 1
    done
    echo "the site did not answer on port $http_port" >&2
    return 1
}

stop_all() {
    if [ ${#PIDS[@]} -gt 0 ]; then
        kill "${PIDS[@]}" 2>/dev/null || true
        wait "${PIDS[@]}" 2>/dev/null || true
    fi
    PIDS=()
    if [ -n "$STARTED_DB" ]; then
        pg_ctlcluster 15 main stop
        STARTED_DB=""
    fi
}
