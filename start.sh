#!/bin/bash
# Builds the site and serves it on http://127.0.0.1:$PORT/ until stopped: Debian's nginx in front
# of fastcgi-mono-server4, both on 127.0.0.1. Settings: PORT (8080), FASTCGI_PORT (PORT + 1000);
# SITE, when given, is a folder that gets a copy of the built site and is served instead of src/.
# Its App_Data/ (the claims) and bin/ are not served.
set -euo pipefail
cd "$(dirname "$0")"
PORT=${PORT:-8080}
FASTCGI_PORT=${FASTCGI_PORT:-$((PORT + 1000))}
SITE=${SITE:-$PWD/src}
RUN=/tmp/claims-site-$PORT
dotnet build src/App.vbproj -nologo -v q
if [ "$SITE" != "$PWD/src" ]; then mkdir -p "$SITE" && cp -r src/. "$SITE"; fi
mkdir -p "$RUN"
cat > "$RUN/nginx.conf" <<CONF
pid $RUN/nginx.pid;
error_log $RUN/error.log;
daemon off;
events {}
http {
    access_log off;
    client_body_temp_path $RUN/body;
    fastcgi_temp_path $RUN/fastcgi;
    server {
        listen 127.0.0.1:$PORT;
        root $SITE;
        location ~ ^/(App_Data|bin)/ { return 404; }
        location / {
            include /etc/nginx/fastcgi_params;
            fastcgi_param PATH_INFO "";
            fastcgi_param SCRIPT_FILENAME \$document_root\$fastcgi_script_name;
            fastcgi_pass 127.0.0.1:$FASTCGI_PORT;
        }
    }
}
CONF
trap 'kill $(jobs -p) 2>/dev/null' EXIT
fastcgi-mono-server4 /applications=/:"$SITE"/ /socket=tcp:127.0.0.1:$FASTCGI_PORT &
nginx -c "$RUN/nginx.conf" -p "$RUN" &
echo "http://127.0.0.1:$PORT/Insurance/SubmissionClaims.aspx"
wait
