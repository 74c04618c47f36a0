#!/usr/bin/env bash
# Starts the web pages on http://127.0.0.1:8089/ (laminate.aspx is the landing page): Debian's
# fastcgi-mono-server4 on 127.0.0.1:9089 behind nginx. The pages read the SQL Server stand-in on
# 127.0.0.1:14330 (web.config, AISConn), which must be running with AIS212 from db/.
# Needs: apt-get install mono-complete mono-fastcgi-server4 nginx. Ctrl-C (or SIGTERM) stops both.
set -uo pipefail
cd "$(dirname "$0")"
SITE=$PWD
dotnet build Web.csproj -v:q -nologo >/dev/null || exit 1
RUN=$(mktemp -d /tmp/aisweb.XXXXXX) && chmod 755 "$RUN"   # nginx workers (nobody) write temp files here
sed "s|@SITE@|$SITE|g; s|@RUN@|$RUN|g" host/nginx.conf > "$RUN/nginx.conf"
fastcgi-mono-server4 --applications=/:"$SITE" --socket=tcp:127.0.0.1:9089 > "$RUN/fastcgi.log" 2>&1 &
FCGI=$!
nginx -p "$RUN" -c "$RUN/nginx.conf" -g 'daemon off;' &
NGX=$!
trap 'kill $FCGI $NGX 2>/dev/null' EXIT INT TERM
echo "web pages on http://127.0.0.1:8089/laminate.aspx (logs in $RUN)"
wait
