#!/usr/bin/env bash
# Installs what is missing, builds, and starts the page with the demo data on 127.0.0.1; prints
# its URL and runs until interrupted. Ports: HTTP_PORT, FCGI_PORT, FTP_PORT.
set -euo pipefail
source "$(dirname "$0")/scripts/host.sh"
HTTP_PORT=${HTTP_PORT:-8080} FCGI_PORT=${FCGI_PORT:-9000} FTP_PORT=${FTP_PORT:-2121}
RUN=$REPO/.run/demo
STORE=$RUN/store
trap stop_all EXIT
trap 'exit 0' INT TERM

install_deps
build
put_in_store "$STORE" P1001/Dental/1003/P1001-UpperBuccalRgt.png
start_pg
create_db dental "$REPO/db/demo.sql" "http://127.0.0.1:$HTTP_PORT/files" "ftp://127.0.0.1:$FTP_PORT"
start_ftp "$STORE" "$FTP_PORT"
start_site "$REPO/src" "$HTTP_PORT" "$FCGI_PORT" "$STORE"
echo "http://127.0.0.1:$HTTP_PORT/EMR/DentalOrderingSummary.aspx?pt_no=P1001&DoCode=D01&OPIP=OP&VisitDate=20/11/2026&er=0"
wait
