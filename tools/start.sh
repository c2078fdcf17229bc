#!/usr/bin/env bash
# Starts CARE (README "Start"): builds the site, starts PostgreSQL (tools/db.sh), lays out site/,
# starts fastcgi-mono-server4 and nginx on 127.0.0.1 and prints the address. tools/stop.sh stops them.
# Settings: CARE_PORT (nginx, default 8080), CARE_FCGI_PORT (default CARE_PORT+100), CARE_PGPORT (default 5433),
# CARE_SMS_PORT (the SMS gateway stand-in, default CARE_PORT+200).
set -euo pipefail
cd "$(dirname "$0")/.."
ROOT=$PWD
PORT=${CARE_PORT:-8080}
FCGI_PORT=${CARE_FCGI_PORT:-$((PORT + 100))}
SMS_PORT=${CARE_SMS_PORT:-$((PORT + 200))}
RUN=$ROOT/.run
SITE=$ROOT/site
export MONO_IOMAP=all

bash tools/stop.sh >/dev/null
dotnet build 002_CAREWeb/src/CAREWeb.vbproj -nologo -v q -clp:ErrorsOnly
dotnet build stubs/SMSGateway/SMSGateway.vbproj -nologo -v q -clp:ErrorsOnly
bash tools/db.sh

# The site folder: configuration and views from 002_CAREWeb/site, bin/ from the build output.
rm -rf "$SITE"
mkdir -p "$SITE/bin" "$RUN/bin" "$RUN/nginx-temp"
cp -r 002_CAREWeb/site/. "$SITE/"
cp 002_CAREWeb/src/bin/Debug/net48/*.dll "$SITE/bin/"
sed -i "s/Port=5433;/Port=${CARE_PGPORT:-5433};/" "$SITE/Web.config"
sed -i "s#key=\"SMSLiveReportBaseAddress\" value=\"[^\"]*\"#key=\"SMSLiveReportBaseAddress\" value=\"http://127.0.0.1:$SMS_PORT/\"#" "$SITE/Web.config"

# The SMS gateway stand-in (stubs/SMSGateway) that the SMS screen posts to.
nohup mono stubs/SMSGateway/bin/Debug/net48/SMSGateway.exe "http://127.0.0.1:$SMS_PORT/" >"$RUN/smsgateway.log" 2>&1 &
echo $! >"$RUN/smsgateway.pid"

# Mono compiles the VB views with "vbnc": this one runs the .NET SDK's Roslyn VB compiler.
SDK=$(dotnet --list-sdks | tail -n 1 | sed -E 's/^([^ ]+) \[(.*)\]$/\2\/\1/')
cat > "$RUN/bin/vbnc" <<SHIM
#!/bin/sh
exec dotnet "$SDK/Roslyn/bincore/vbc.dll" -nologo -optioninfer+ -sdkpath:/usr/lib/mono/4.5 -vbruntime:/usr/lib/mono/4.5/Microsoft.VisualBasic.dll "\$@"
SHIM
chmod +x "$RUN/bin/vbnc"
export PATH="$RUN/bin:$PATH"

nohup fastcgi-mono-server4 /applications=/:"$SITE" /socket=tcp:127.0.0.1:"$FCGI_PORT" >"$RUN/fastcgi.log" 2>&1 &
echo $! >"$RUN/fastcgi.pid"
# Ready when it accepts connections.
for _ in $(seq 120); do (exec 3<>"/dev/tcp/127.0.0.1/$FCGI_PORT") 2>/dev/null && break; sleep 0.5; done

chmod 1777 "$RUN/nginx-temp"
cat > "$RUN/nginx.conf" <<CONF
pid $RUN/nginx.pid;
error_log $RUN/nginx-error.log;
events {}
http {
  access_log $RUN/nginx-access.log;
  client_max_body_size 50m;
  client_body_temp_path $RUN/nginx-temp/body;
  fastcgi_temp_path $RUN/nginx-temp/fastcgi;
  proxy_temp_path $RUN/nginx-temp/proxy;
  uwsgi_temp_path $RUN/nginx-temp/uwsgi;
  scgi_temp_path $RUN/nginx-temp/scgi;
  fastcgi_read_timeout 6000s;
  server {
    listen 127.0.0.1:$PORT;
    location / {
      include /etc/nginx/fastcgi_params;
      fastcgi_param PATH_INFO "";
      fastcgi_param SCRIPT_FILENAME \$document_root\$fastcgi_script_name;
      fastcgi_pass 127.0.0.1:$FCGI_PORT;
    }
  }
}
CONF
nginx -c "$RUN/nginx.conf" -p "$RUN/"

echo "CARE: http://127.0.0.1:$PORT/  (stop: bash tools/stop.sh)"
