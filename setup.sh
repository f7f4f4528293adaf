#!/usr/bin/env bash
# Set-up of a new machine, run once as root (running it again does no harm): Debian's packages
# that the program and its tests need, MariaDB started on 127.0.0.1 when it isn't running,
# and PartDB loaded from db/PartDB.sql (which restores its rows).
set -euo pipefail
cd "$(dirname "$0")"
packages="mono-complete xvfb mariadb-server fonts-ipafont-gothic"
if ! dpkg -s $packages >/dev/null 2>&1; then
  apt-get update -qq
  DEBIAN_FRONTEND=noninteractive apt-get install -y -qq $packages >/dev/null
fi
if ! mysqladmin ping --silent >/dev/null 2>&1; then
  mkdir -p /run/mysqld
  chown mysql:mysql /run/mysqld
  (mysqld_safe --bind-address=127.0.0.1 >/dev/null 2>&1 &)
  for _ in $(seq 60); do
    mysqladmin ping --silent >/dev/null 2>&1 && break
    sleep 1
  done
fi
mysql < db/PartDB.sql
