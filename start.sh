#!/usr/bin/env bash
# Starts the site: builds, makes the site folder and a fresh database, starts the SQL Server
# stand-in, the directory stand-in, fastcgi-mono-server4 and nginx on 127.0.0.1, prints the page's
# URL once the site answers, and stops them all on Ctrl+C or SIGTERM (or when one of them ends).
#
# Settings (environment variables):
#   PORT=8080       the site (nginx)
#   SQL_PORT=14330  the SQL Server stand-in
#   LDAP_PORT=3890  the directory stand-in
#   RUN_DIR=run     database, logs, socket, nginx files, mail pickup folder (RUN_DIR/mail)
#   SITE_DIR=site   the site folder, made from web/, the build and node_modules
#   NO_BUILD=1      skips `dotnet build`
set -euo pipefail
ROOT=$(cd "$(dirname "$0")" && pwd)
cd "$ROOT"
PORT=${PORT:-8080}
SQL_PORT=${SQL_PORT:-14330}
LDAP_PORT=${LDAP_PORT:-3890}
mkdir -p "${RUN_DIR:-run}" "${SITE_DIR:-site}"
RUN_DIR=$(cd "${RUN_DIR:-run}" && pwd)
SITE_DIR=$(cd "${SITE_DIR:-site}" && pwd)

pids=()
stop() {
    trap - EXIT INT TERM
    for pid in "${pids[@]}"; do kill "$pid" 2>/dev/null || true; done
    if [ -f "$RUN_DIR/ldap/slapd.pid" ]; then kill "$(cat "$RUN_DIR/ldap/slapd.pid")" 2>/dev/null || true; fi
    wait || true
}
trap stop EXIT
trap 'exit 130' INT
trap 'exit 143' TERM

# wait_for NAME PID COMMAND...: runs COMMAND until it succeeds; fails when PID has ended or
# after two minutes.
wait_for() {
    local name=$1 pid=$2 i=0
    shift 2
    until "$@"; do
        if ! kill -0 "$pid" 2>/dev/null || [ $((i += 1)) -gt 600 ]; then
            echo "$name did not start; its log is in $RUN_DIR" >&2
            exit 1
        fi
        sleep 0.2
    done
}

if [ "${NO_BUILD:-}" != 1 ]; then
    dotnet build src/App.vbproj -nologo -v q
    dotnet build stubs/SqlServer/SqlServer.vbproj -nologo -v q
    dotnet build stubs/RemoteSessionLauncher/RemoteSessionLauncher.vbproj -nologo -v q
fi
if [ ! -f node_modules/jquery/jquery.min.js ] || [ ! -f node_modules/clipboard/dist/clipboard.min.js ]; then
    npm ci --no-audit --no-fund >&2
fi

# The site folder: web/ (the preserve files go to bin/), the page's marker file, the build's
# libraries, the remote session launcher stand-in, the browser libraries and placeholder images.
rm -rf "$SITE_DIR/bin" "$SITE_DIR/compiled"
cp -r web/. "$SITE_DIR/"
mkdir -p "$SITE_DIR/bin" "$SITE_DIR/passwords/shared" "$SITE_DIR/App_JScript" "$SITE_DIR/images/LookupImages"
mv "$SITE_DIR"/compiled/*.compiled "$SITE_DIR/bin/"
rmdir "$SITE_DIR/compiled"
cp src/bin/Debug/net48/*.dll src/bin/Debug/net48/*.pdb "$SITE_DIR/bin/"
cp stubs/RemoteSessionLauncher/bin/Debug/net48/RemoteSessionLauncher.dll stubs/RemoteSessionLauncher/*.compiled "$SITE_DIR/bin/"
cp src/ASP/editpassword.aspx "$SITE_DIR/passwords/shared/editpassword.aspx"
sed -e "s|@ROOT@|$ROOT|g" -e "s|@RUN_DIR@|$RUN_DIR|g" -e "s|@SQL_PORT@|$SQL_PORT|g" web/web.config > "$SITE_DIR/web.config"
cp node_modules/jquery/jquery.min.js "$SITE_DIR/App_JScript/jquery-1.9.1.min.js"
cp node_modules/clipboard/dist/clipboard.min.js "$SITE_DIR/App_JScript/clipboard.min.js"
# Placeholders for the names the page uses and the account types' images in the sample: the
# icons (.png) 16x16 in one light colour, so their buttons can be seen and clicked; the spacer
# (.gif) 1x1 transparent.
gif=R0lGODlhAQABAIAAAAAAAP///yH5BAEAAAAALAAAAAABAAEAAAIBRAA7
png=iVBORw0KGgoAAAANSUhEUgAAABAAAAAQCAIAAACQkWg2AAAAFklEQVR42mO4++QdSYhhVMOohuGrAQAntK8fIPZdSQAAAABJRU5ErkJggg==
for name in $(grep -ohE '/images/[A-Za-z0-9_.-]+\.(png|gif)' src/*.vb src/ASP/*.vb src/ASP/editpassword.aspx | sort -u) \
            $(grep -ohE "'[A-Za-z0-9_.-]+\.png'" db/sample.sql | tr -d "'" | sed 's|^|/images/LookupImages/|' | sort -u); do
    case $name in
        *.gif) echo "$gif" ;;
        *) echo "$png" ;;
    esac | base64 -d > "$SITE_DIR$name"
done

# A fresh database from the schema and the sample, whose ports follow the settings.
mkdir -p "$RUN_DIR/mail" "$RUN_DIR/tmp" "$RUN_DIR/nginx"
rm -f "$RUN_DIR/passwords.db"
sed -e "s/localhost:3890/localhost:$LDAP_PORT/g" -e "s/localhost:8080/localhost:$PORT/g" db/sample.sql > "$RUN_DIR/sample.sql"
mono stubs/SqlServer/bin/Debug/net48/SqlServer.exe --port "$SQL_PORT" --database "$RUN_DIR/passwords.db" \
    --script "$ROOT/db/schema.sql" --script "$RUN_DIR/sample.sql" > "$RUN_DIR/sqlserver.log" 2>&1 &
pids+=($!)
wait_for "The SQL Server stand-in" $! grep -q "listening on" "$RUN_DIR/sqlserver.log"

stubs/ldap/start.sh "$LDAP_PORT" "$RUN_DIR/ldap" > "$RUN_DIR/ldap.log" 2>&1

# Mono's directory client (under System.DirectoryServices) reads replies in a thread of its own,
# which can meet its connection just closed by the page and throw there; by default that ends the
# whole server. The server runs from a copy whose .config keeps such an exception to its thread.
rm -f "$RUN_DIR/fastcgi.sock"
mkdir -p "$RUN_DIR/fastcgi"
cp /usr/lib/mono/4.5/fastcgi-mono-server4.exe "$RUN_DIR/fastcgi/"
sed 's|</configuration>|<runtime><legacyUnhandledExceptionPolicy enabled="1"/></runtime></configuration>|' \
    /usr/lib/mono/4.5/fastcgi-mono-server4.exe.config > "$RUN_DIR/fastcgi/fastcgi-mono-server4.exe.config"
MONO_IOMAP=all TMPDIR="$RUN_DIR/tmp" mono "$RUN_DIR/fastcgi/fastcgi-mono-server4.exe" /applications=/:"$SITE_DIR" \
    /socket=unix /filename="$RUN_DIR/fastcgi.sock" > "$RUN_DIR/fastcgi.log" 2>&1 &
pids+=($!)
wait_for fastcgi-mono-server4 $! test -S "$RUN_DIR/fastcgi.sock"

# nginx serves the browser files itself, hides bin/ and passes everything else to ASP.NET. Its
# workers run as the starting user, so they can use the socket and read the site folder.
cat > "$RUN_DIR/nginx/nginx.conf" <<EOF
$([ "$(id -u)" = 0 ] && echo "user root;")
worker_processes 1;
pid $RUN_DIR/nginx/nginx.pid;
error_log $RUN_DIR/nginx/error.log;
events { worker_connections 256; }
http {
    include /etc/nginx/mime.types;
    default_type application/octet-stream;
    access_log $RUN_DIR/nginx/access.log;
    client_body_temp_path $RUN_DIR/nginx/body;
    fastcgi_temp_path $RUN_DIR/nginx/fastcgi;
    proxy_temp_path $RUN_DIR/nginx/proxy;
    uwsgi_temp_path $RUN_DIR/nginx/uwsgi;
    scgi_temp_path $RUN_DIR/nginx/scgi;
    server {
        listen 127.0.0.1:$PORT;
        root $SITE_DIR;
        # Mono sends text/html without a charset; the page is UTF-8 (its text holds non-breaking spaces).
        charset utf-8;
        location ~* \.(css|js|png|gif|jpg|svg|ico)\$ {
        }
        location ^~ /bin/ {
            return 404;
        }
        location / {
            include /etc/nginx/fastcgi_params;
            fastcgi_param PATH_INFO "";
            fastcgi_param SCRIPT_FILENAME \$document_root\$fastcgi_script_name;
            fastcgi_pass unix:$RUN_DIR/fastcgi.sock;
        }
    }
}
EOF
nginx -p "$RUN_DIR/nginx/" -e "$RUN_DIR/nginx/error.log" -c "$RUN_DIR/nginx/nginx.conf" -g 'daemon off;' &
pids+=($!)
# The first answer from ASP.NET (a 404 for /) also loads the application.
wait_for nginx $! curl -s -o /dev/null --max-time 120 "http://127.0.0.1:$PORT/"

echo "The page: http://127.0.0.1:$PORT/passwords/shared/editpassword.aspx?PasswordID=1 (Ctrl+C stops the site)"
wait -n || true
echo "A server of the site has ended; stopping the rest." >&2
exit 1
