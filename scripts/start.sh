#!/bin/bash
# Builds the site and starts all it needs on 127.0.0.1: the SQL Server stand-in (stubs/SqlServer), moto_server
# (EC2), Mono's FastCGI server with the site and nginx in front of it. Stops what an earlier start left running.
set -e
root=$(cd "$(dirname "$0")/.." && pwd)
run="$root/run"
site_port=${SITE_PORT:-8080}
fcgi_port=${FCGI_PORT:-9000}
sql_port=14330   # Web.config: evocodbConnectionString
moto_port=5000   # Web.config: EC2ServiceURL
meta_port=5001   # Web.config: InstanceMetadataURL
mkdir -p "$run"
for f in "$run"/*.pid; do [ -e "$f" ] && kill "$(cat "$f")" 2>/dev/null || true; rm -f "$f"; done
sleep 1

dotnet build "$root/src/Torroza.vbproj" -nologo -v q
dotnet build "$root/stubs/SqlServer/SqlServer.vbproj" -nologo -v q -o "$root/stubs/SqlServer/bin"

# membership, roles and profiles: a new store gets its tables, the six roles and the first Superuser
store="$root/src/App_Data/aspnetdb.sqlite"
if [ ! -e "$store" ]; then
    sqlite3 "$store" < "$root/src/App_Data/aspnetdb.sql"
    key=$(grep -o 'validationKey="[0-9A-F]*"' "$root/src/Web.config" | cut -d'"' -f2)
    hash=$(printf '%s' 'Torroza1' | iconv -t UTF-16LE | openssl dgst -sha1 -mac HMAC -macopt "hexkey:$key" -binary | base64)
    now=$(date '+%Y-%m-%d %H:%M:%S')
    user=$(cat /proc/sys/kernel/random/uuid); profile=$(cat /proc/sys/kernel/random/uuid); data=$(cat /proc/sys/kernel/random/uuid)
    sqlite3 "$store" <<SQL
INSERT INTO Users (pId, Username, ApplicationName, Email, Comment, Password, IsApproved, LastActivityDate, LastLoginDate, LastPasswordChangedDate, CreationDate, IsOnLine, IsLockedOut, LastLockedOutDate, FailedPasswordAttemptCount, FailedPasswordAttemptWindowStart, FailedPasswordAnswerAttemptCount, FailedPasswordAnswerAttemptWindowStart)
    VALUES ('$user', 'admin', '/', 'admin@localhost', '', '$hash', 1, '$now', '$now', '$now', '$now', 0, 0, '$now', 0, '$now', 0, '$now');
INSERT INTO UsersInRoles (Username, Rolename, ApplicationName) VALUES ('admin', 'Superuser', '/');
INSERT INTO Profiles (pId, Username, ApplicationName, IsAnonymous, LastActivityDate, LastUpdatedDate) VALUES ('$profile', 'admin', '/', 0, '$now', '$now');
INSERT INTO ProfileData (pId, Profile, Name, ValueString) VALUES ('$data', '$profile', 'ProfileInfo', '<?xml version="1.0" encoding="utf-16"?><ProfileInfo><FirstName /><LastName /><Mobile /><Telephone /><Salutation /><CompanyID>1</CompanyID></ProfileInfo>');
SQL
fi

wait_port() { for i in $(seq 1 60); do (echo > "/dev/tcp/127.0.0.1/$1") 2>/dev/null && return 0; sleep 0.5; done; echo "nothing answers on port $1" >&2; return 1; }

dotnet "$root/stubs/SqlServer/bin/SqlServer.dll" --port $sql_port --database "$root/src/App_Data/evocodb.sqlite" --schema "$root/src/App_Data/evocodb.sql" > "$run/sqlserver.log" 2>&1 &
echo $! > "$run/sqlserver.pid"
moto_server -p $moto_port > "$run/moto.log" 2>&1 &
echo $! > "$run/moto.pid"

# EC2 for the Elastic IP page: moto gets the configured address and a running instance, whose id nginx answers
# at InstanceMetadataURL (below)
setting() { grep -o "key=\"$1\" value=\"[^\"]*\"" "$root/src/Web.config" | cut -d'"' -f4; }
ec2() { curl -s http://127.0.0.1:$moto_port/ -H "Authorization: AWS4-HMAC-SHA256 Credential=$(setting AWSAccessKey)/20260101/$(setting EC2Region)/ec2/aws4_request, SignedHeaders=host, Signature=0" -d "$1&Version=2016-11-15"; }
wait_port $moto_port
ec2 "Action=AllocateAddress&Domain=vpc&Address=$(setting ElasticIP)" > /dev/null
instance=$(ec2 "Action=RunInstances&ImageId=ami-12c6146b&MinCount=1&MaxCount=1" | grep -o '<instanceId>[^<]*' | head -1 | cut -d'>' -f2)
ulimit -n 65536 2>/dev/null || true
PATH="$root/stubs:$PATH" MONO_IOMAP=all fastcgi-mono-server4 /applications=/:"$root/src" /socket=tcp:127.0.0.1:$fcgi_port > "$run/fastcgi.log" 2>&1 &
echo $! > "$run/fastcgi.pid"

cat > "$run/nginx.conf" <<CONF
worker_processes 1;
pid $run/nginx.pid;
error_log $run/nginx-error.log;
events { worker_connections 256; }
http {
    access_log off;
    client_body_temp_path $run/body;
    fastcgi_temp_path $run/fastcgi;
    proxy_temp_path $run/proxy;
    uwsgi_temp_path $run/uwsgi;
    scgi_temp_path $run/scgi;
    server {
        listen 127.0.0.1:$site_port;
        root $root/src;
        location / {
            include /etc/nginx/fastcgi_params;
            fastcgi_index Default.aspx;
            fastcgi_param PATH_INFO "";
            fastcgi_param SCRIPT_FILENAME \$document_root\$fastcgi_script_name;
            fastcgi_pass 127.0.0.1:$fcgi_port;
        }
    }
    server {
        listen 127.0.0.1:$meta_port;
        location = /latest/meta-data/instance-id { return 200 "$instance"; }
    }
}
CONF
nginx -c "$run/nginx.conf"
wait_port $sql_port; wait_port $fcgi_port; wait_port $site_port
echo "http://localhost:$site_port/"
