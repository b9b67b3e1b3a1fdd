#!/usr/bin/env bash
# Installs what is missing, builds the page and the tests, starts the page on the tests' own
# database, file store and ports, runs the Visual Basic tests under Mono with xunit's console
# runner, and stops what it started. Ports: TEST_HTTP_PORT, TEST_FCGI_PORT, TEST_FTP_PORT.
set -euo pipefail
source "$(dirname "$0")/../scripts/host.sh"
HTTP_PORT=${TEST_HTTP_PORT:-8091} FCGI_PORT=${TEST_FCGI_PORT:-9091} FTP_PORT=${TEST_FTP_PORT:-2191}
RUN=$REPO/.run/test
STORE=$RUN/store
trap stop_all EXIT

install_deps
build
dotnet build "$REPO/tests/Tests.vbproj" -nologo -v q

# The site: src/ with a web.config that names the tests' database.
rm -rf "$RUN"
mkdir -p "$RUN/site"
for part in bin html Documents Img; do ln -s "$REPO/src/$part" "$RUN/site/$part"; done
sed 's/Database=dental;/Database=dental_test;/' "$REPO/src/web.config" >"$RUN/site/web.config"
# The file store holds an upper buccal chart for T100's visit 501, and one and the order's teeth
# chart for T300's visit 509.
put_in_store "$STORE" T100/Dental/501/T100-UpperBuccalRgt.png T300/Dental/509/T300-UpperBuccalRgt.png \
    T300/Dental/509/T300-Teeth.png

start_pg
psql_admin -c "DROP DATABASE IF EXISTS dental_test"
create_db dental_test "$REPO/tests/data.sql" "http://127.0.0.1:$HTTP_PORT/files" "ftp://127.0.0.1:$FTP_PORT"
start_ftp "$STORE" "$FTP_PORT"
start_site "$RUN/site" "$HTTP_PORT" "$FCGI_PORT" "$STORE"

export DENTAL_URL="http://127.0.0.1:$HTTP_PORT/EMR/DentalOrderingSummary.aspx"
export DENTAL_DB="Host=127.0.0.1;Port=5432;Database=dental_test;Username=dental;Password=dental"
export DENTAL_LOG="$RUN/site/App_Data/error.log"
mono "${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe" \
    "$REPO/tests/bin/Tests.dll" -parallel none -noshadow
