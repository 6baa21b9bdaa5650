#!/bin/bash
# Installs what this machine lacks to build, serve and test the site (Debian packages); safe to run again.
set -e
need=""
for p in mono-complete mono-fastcgi-server4 nginx-light sqlite3 curl; do
    dpkg -s "$p" >/dev/null 2>&1 || need="$need $p"
done
if [ -n "$need" ]; then
    apt-get update
    DEBIAN_FRONTEND=noninteractive apt-get install -y --no-install-recommends $need
fi
command -v moto_server >/dev/null || pip install "moto[server]"
