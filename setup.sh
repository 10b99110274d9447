#!/bin/sh
# Installs what the build, the tests and the start need where it is missing, starts MariaDB on
# the loopback and creates the database and user that setup.ini names, with the schema.
set -e
cd "$(dirname "$0")"
missing=""
for package in mono-devel mariadb-server; do
    dpkg -s $package >/dev/null 2>&1 || missing="$missing $package"
done
if [ -n "$missing" ]; then
    apt-get update -qq </dev/null
    DEBIAN_FRONTEND=noninteractive apt-get install -y -qq $missing </dev/null >/dev/null
fi
mariadb-admin ping >/dev/null 2>&1 || service mariadb start </dev/null >/dev/null
ini=002_WiseJPrenotazioniSoci/src/setup.ini
setting() { sed -n "s/^$1=//p" $ini | tr -d '\r'; }
mariadb <<SQL
CREATE DATABASE IF NOT EXISTS \`$(setting db)\`;
CREATE USER IF NOT EXISTS '$(setting utente)'@'%' IDENTIFIED BY '$(setting pass)';
GRANT ALL ON \`$(setting db)\`.* TO '$(setting utente)'@'%';
SQL
mariadb "$(setting db)" < 002_WiseJPrenotazioniSoci/src/schema.sql
