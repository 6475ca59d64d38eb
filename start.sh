#!/usr/bin/env bash
# Builds the page and serves it at http://127.0.0.1:${PORT:-8080}/EMR/Investigation.aspx:
# Mono's ASP.NET in fastcgi-mono-server4 behind nginx, both on 127.0.0.1 only. Ctrl+C stops both.
set -euo pipefail
cd "$(dirname "$0")"
PORT=${PORT:-8080}
FCGI_PORT=${FCGI_PORT:-$((PORT + 1))}
site=$PWD/site

dotnet build src/App.vbproj -c Release -o "$site/bin" --nologo -v q
# Blank placeholders for the images that the page names, under both spellings it uses.
png=iVBORw0KGgoAAAANSUhEUgAAAAEAAAABCAYAAAAfFcSJAAAAC0lEQVR4nGNgAAIAAAUAAXpeqz8AAAAASUVORK5CYII=
mkdir -p "$site/Img" "$site/img"
for name in AddFavorite AddToList ApprovalReq Letters NoImage16 NotInFavorite Pathology Scheme Template \
            Umbrella boxClose concent group print whiteclose; do
    base64 -d <<< "$png" > "$site/Img/$name.png"
done
for name in Suggestion_Bulb calendar email-icon whatsapp; do
    base64 -d <<< "$png" > "$site/img/$name.png"
done
# jQuery from Debian's libjs-jquery.
ln -sfn /usr/share/javascript/jquery "$site/js"

run=$(mktemp -d)
cat > "$run/nginx.conf" <<CONF
daemon off;
user $(id -un) $(id -gn);
pid $run/nginx.pid;
error_log $run/error.log;
events {}
http {
    include /etc/nginx/mime.types;
    access_log off;
    client_body_temp_path $run/body;
    fastcgi_temp_path $run/fastcgi;
    server {
        listen 127.0.0.1:$PORT;
        root $site;
        location ~ \.(aspx|axd)\$ {
            fastcgi_pass 127.0.0.1:$FCGI_PORT;
            include /etc/nginx/fastcgi_params;
            fastcgi_param PATH_INFO "";
            fastcgi_param SCRIPT_FILENAME \$document_root\$fastcgi_script_name;
        }
    }
}
CONF
fastcgi-mono-server4 /applications=/:"$site" /socket=tcp:127.0.0.1:"$FCGI_PORT" &
pids=$!
trap 'kill $pids 2>/dev/null; rm -rf "$run"' EXIT
trap 'exit 0' INT TERM
nginx -c "$run/nginx.conf" &
pids="$pids $!"
echo "Serving http://127.0.0.1:$PORT/EMR/Investigation.aspx"
wait $!
