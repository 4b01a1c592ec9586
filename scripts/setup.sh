#!/usr/bin/env bash
# Sourced by test.sh and start.sh: installs Mono, Xvfb and MariaDB where missing (as root),
# starts MariaDB, and starts an Xvfb display :99 when no DISPLAY is set.
need=""
for paket in mono-complete xvfb mariadb-server; do
    dpkg -s "$paket" >/dev/null 2>&1 || need="$need $paket"
done
if [ -n "$need" ]; then
    apt-get update -qq
    DEBIAN_FRONTEND=noninteractive apt-get install -y -qq $need >/dev/null
fi
mysqladmin ping >/dev/null 2>&1 || service mariadb start >/dev/null
if [ -z "${DISPLAY:-}" ]; then
    Xvfb :99 -screen 0 1600x1000x24 >/dev/null 2>&1 &
    export DISPLAY=:99
    sleep 2
fi
export MONO_IOMAP=all
