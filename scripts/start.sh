#!/usr/bin/env bash
# Builds the site, loads the database and serves the OP Parameter screen with Apache and mod_mono
# on 127.0.0.1 (port $PORT, 8080 unless set). Prints the screen's URL when it answers.
set -euo pipefail
cd "$(dirname "$0")/.."
PORT=${PORT:-8080}
SITE=/srv/opparam
RUN=/tmp/opparam-apache
dotnet build src/App.vbproj -nologo -v q -clp:ErrorsOnly
scripts/db.sh
# Apache runs as www-data: it reads a copy of the site, and writes only to App_Data (the log file).
pkill -f "apache2 -f $RUN/apache.conf" || true
pkill -f mod-mono-server4 || true
while pgrep -f "apache2 -f $RUN/apache.conf" >/dev/null || pgrep -f mod-mono-server4 >/dev/null; do sleep 1; done
rm -rf "$SITE" && mkdir -p "$SITE/App_Data" "$RUN"
cp -r site/. "$SITE/"
chown -R www-data "$SITE/App_Data" "$RUN"
sed "s|@SITE@|$SITE|g; s|@PORT@|$PORT|g; s|@RUN@|$RUN|g" host/apache.conf > "$RUN/apache.conf"
set +u
# shellcheck disable=SC1091
. /etc/apache2/envvars
set -u
apache2 -f "$RUN/apache.conf" -k start
URL="http://127.0.0.1:$PORT/OP/ParameterSettings.aspx"
for _ in $(seq 1 60); do
    curl -s -o /dev/null -f "$URL" && break
    sleep 2
done
curl -s -o /dev/null -f "$URL"
echo "$URL"
