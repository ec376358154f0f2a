#!/usr/bin/env bash
# ./run.sh test   builds the program and the tests, and runs the tests against a throwaway PostgreSQL
# ./run.sh start  builds the program and starts it against the PostgreSQL on 127.0.0.1:${PGPORT:-5432},
#                 bringing one up with the schema loaded when none is running there: in .pgdata/, or
#                 in /var/lib/postgresql/eldadex as root, since the postgres user may not enter root's folders
set -euo pipefail
cd "$(dirname "$0")"
PGBIN=$(ls -d /usr/lib/postgresql/*/bin | sort -V | tail -n 1)
export MONO_IOMAP=all

# Runs a PostgreSQL command as the postgres user when this is root, since postgres refuses root;
# from /, as the postgres user may not enter the current folder.
as_postgres() {
  if [ "$(id -u)" = 0 ]; then (cd / && runuser -u postgres -- "$@"); else "$@"; fi
}

# database DIR PORT: a server on 127.0.0.1:PORT (started from DIR when none answers there) that
# holds the database eldadex with the schema loaded.
database() {
  local dir=$1 port=$2
  if ! "$PGBIN/pg_isready" -q -h 127.0.0.1 -p "$port"; then
    mkdir -p "$dir"
    [ "$(id -u)" = 0 ] && chown postgres "$dir"
    [ -f "$dir/PG_VERSION" ] || as_postgres "$PGBIN/initdb" -D "$dir" -U postgres --auth=trust >/dev/null
    as_postgres "$PGBIN/pg_ctl" -D "$dir" -w -l "$dir/server.log" -o "-h 127.0.0.1 -p $port -k $dir" start >/dev/null
  fi
  if ! "$PGBIN/psql" -h 127.0.0.1 -p "$port" -U postgres -Atc "SELECT 1 FROM pg_database WHERE datname = 'eldadex'" | grep -q 1; then
    "$PGBIN/createdb" -h 127.0.0.1 -p "$port" -U postgres eldadex
    "$PGBIN/psql" -q -h 127.0.0.1 -p "$port" -U postgres -d eldadex -v ON_ERROR_STOP=1 -f src/schema.sql
  fi
}

# point_at PORT CONFIG...: the ConnectionString setting in each config file names that port.
point_at() {
  local port=$1; shift
  sed -i "s/Port=[0-9]*/Port=$port/" "$@"
}

case "${1:-}" in
  test)
    dotnet build tests/Eldadex.Tests.vbproj -v q -nologo
    dir=$(mktemp -d)
    port=$(python3 -c 'import socket; s = socket.socket(); s.bind(("127.0.0.1", 0)); print(s.getsockname()[1])')
    trap 'as_postgres "$PGBIN/pg_ctl" -D "$dir/data" -m fast stop >/dev/null 2>&1 || true; rm -rf "$dir"' EXIT
    [ "$(id -u)" = 0 ] && chown postgres "$dir"
    database "$dir/data" "$port"
    out=tests/bin/Debug/net48
    point_at "$port" "$out/Eldadex.Tests.dll.config"
    packages=$(dotnet nuget locals global-packages --list | sed 's/^global-packages: //')
    runner="$packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe"
    (cd "$out" && xvfb-run -a mono "$runner" Eldadex.Tests.dll -parallel none)
    ;;
  start)
    dotnet build src/Eldadex.vbproj -v q -nologo
    port=${PGPORT:-5432}
    if [ "$(id -u)" = 0 ]; then data=/var/lib/postgresql/eldadex; else data=$PWD/.pgdata; fi
    database "$data" "$port"
    point_at "$port" src/bin/Debug/net48/Eldadex.exe.config
    cd src/bin/Debug/net48 && mono Eldadex.exe
    ;;
  *)
    echo "usage: ./run.sh test | start" >&2
    exit 2
    ;;
esac
