#!/usr/bin/env bash
# Brings up the local PostgreSQL and starts the programs.
#   bash start.sh db       database up, program database made if missing, settings written
#   bash start.sh resetdb  program database dropped and made anew from db/schema.sql
#   bash start.sh testdb   test database made anew (used by the tests)
#   bash start.sh test     build everything and run the tests
#   bash start.sh app      幼儿园管理系统        bash start.sh restore  数据库还原工具
set -e
cd "$(dirname "$0")"
ROOT=$PWD
PORT=54329
PGBIN=$(ls -d /usr/lib/postgresql/*/bin | tail -1)
DATA=$ROOT/.pgdata
export PGHOST=127.0.0.1 PGPORT=$PORT PGUSER=postgres PGPASSWORD=postgres
# MONO_IOMAP: the forms build paths with "\" (StartupPath & "\" & ConfigName)
export COMPUTERNAME=${COMPUTERNAME:-$(hostname)} MONO_IOMAP=all
psql_() { psql -v ON_ERROR_STOP=1 -q "$@"; }

up() {
  if ! pg_isready -q; then
    if [ ! -f "$DATA/PG_VERSION" ]; then
      mkdir -p "$DATA" && chown postgres "$DATA" && chmod 700 "$DATA"
      echo postgres > "$DATA.pw" && chmod 644 "$DATA.pw"
      su postgres -s /bin/sh -c "$PGBIN/initdb -D '$DATA' -U postgres --pwfile='$DATA.pw' --auth-host=scram-sha-256 --auth-local=peer -E UTF8 --locale=C.UTF-8" >/dev/null
      rm -f "$DATA.pw"
    fi
    su postgres -s /bin/sh -c "$PGBIN/pg_ctl -D '$DATA' -l '$DATA/log' -w -o \"-h 127.0.0.1 -p $PORT -k '$DATA'\" start" >/dev/null
  fi
  psql_ -d postgres -tc "select 1 from pg_roles where rolname='kinder'" | grep -q 1 ||
    psql_ -d postgres -c "create role kinder login createdb password 'kinder'"
}

makedb() { # $1 name, $2 drop first
  [ -n "$2" ] && psql_ -d postgres -c "drop database if exists $1 with (force)"
  if ! psql_ -d postgres -tc "select 1 from pg_database where datname='$1'" | grep -q 1; then
    psql_ -d postgres -c "create database $1 owner kinder"
    PGUSER=kinder PGPASSWORD=kinder psql_ -d "$1" -f db/schema.sql >/dev/null
  fi
}

settings() { # $1 program folder: the settings file that FrmDataSet writes
  mkdir -p "$1/Config"
  echo "<DataSet><User>kinder</User><Pwd>kinder</Pwd><Server>$PORT</Server><DbName>kindergarten</DbName><IP>127.0.0.1</IP><Computer>$COMPUTERNAME</Computer></DataSet>" > "$1/Config/DataSet.xml"
}

display() { [ -n "$DISPLAY" ] || { export DISPLAY=:99; pgrep -f "Xvfb :99" >/dev/null || { Xvfb :99 -noreset >/dev/null 2>&1 & sleep 2; }; }; }

case "${1:-app}" in
  db) up; makedb kindergarten ;;
  resetdb) up; makedb kindergarten drop ;;
  testdb) up; makedb ${TESTDB:-kindergarten_test} drop ;;
  test) up; display; dotnet build Kindergarten.sln && dotnet test tests/tests.vbproj --no-build ;;
  app|restore)
    up; makedb kindergarten
    [ -d 002_part/src/bin/Debug ] || dotnet build Kindergarten.sln >/dev/null
    settings 002_part/src/bin/Debug; display
    if [ "$1" = restore ]; then exec mono 006_part/src/bin/Debug/数据库还原工具.exe
    else cd 002_part/src/bin/Debug && exec mono 幼儿园管理系统.exe; fi ;;
esac
