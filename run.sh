#!/usr/bin/env bash
# ./run.sh test   installs what is missing, starts PostgreSQL and RabbitMQ, makes a fresh test
#                 database from src/Sql/, builds and runs the tests under Xvfb.
# ./run.sh start  the same setup on the database talneria, then the program under Mono.
set -euo pipefail
cd "$(dirname "$0")"
modo="${1:-}"
[ "$modo" = test ] || [ "$modo" = start ] || { echo "usage: ./run.sh test|start" >&2; exit 2; }

need=()
command -v mono >/dev/null || need+=(mono-devel)
command -v xvfb-run >/dev/null || need+=(xvfb xauth)
[ -e /usr/lib/libgdiplus.so ] || [ -e /usr/lib/libgdiplus.so.0 ] || ls /usr/lib/*/libgdiplus.so* >/dev/null 2>&1 || need+=(libgdiplus)
command -v pg_ctlcluster >/dev/null || need+=(postgresql)
command -v rabbitmq-server >/dev/null || need+=(rabbitmq-server)
if [ ${#need[@]} -gt 0 ]; then
  apt-get update -qq
  DEBIAN_FRONTEND=noninteractive apt-get install -y -qq "${need[@]}" >/dev/null
fi

# PostgreSQL
version=$(ls /etc/postgresql | sort -n | tail -1)
# A server ended without a stop (as a machine's processes end before CI) leaves its socket lock behind;
# when another process of postgres's holds the number in it, the start refuses. No server answers here: drop it.
su postgres -c "pg_isready -q" || rm -f /var/run/postgresql/.s.PGSQL.*.lock
pg_ctlcluster "$version" main start 2>/dev/null || true
for i in $(seq 60); do su postgres -c "pg_isready -q" && break; sleep 1; done
su postgres -c "pg_isready -q" || { echo "PostgreSQL did not start" >&2; exit 1; }
db=talneria; [ "$modo" = test ] && db=talneria_test
su postgres -c "psql -q -v ON_ERROR_STOP=1" <<SQL
DO \$\$ BEGIN
  IF NOT EXISTS (SELECT 1 FROM pg_roles WHERE rolname = 'talneria') THEN
    CREATE ROLE talneria LOGIN SUPERUSER PASSWORD 'talneria';
  END IF;
END \$\$;
SQL
if [ "$modo" = test ]; then su postgres -c "dropdb --if-exists $db"; fi
if ! su postgres -c "psql -lqt" | cut -d'|' -f1 | grep -qw "$db"; then
  su postgres -c "createdb -O talneria $db"
  for f in src/Sql/*.sql; do
    PGPASSWORD=talneria psql -q -v ON_ERROR_STOP=1 -h 127.0.0.1 -U talneria -d "$db" -f "$f" >/dev/null
  done
fi

# RabbitMQ (the message server that General.ConexionMQ names)
if ! rabbitmqctl -q status >/dev/null 2>&1; then
  rabbitmq-server -detached >/dev/null 2>&1 || true
fi
for i in $(seq 60); do rabbitmqctl -q status >/dev/null 2>&1 && break; sleep 2; done
rabbitmqctl -q await_startup >/dev/null

if [ "$modo" = test ]; then
  dotnet build tests/TalneRia.Win.Tests -v q -nologo
  # A test that hangs is stopped after 10 minutes and named, so the run fails instead of waiting.
  xvfb-run -a dotnet test tests/TalneRia.Win.Tests --no-build -v q -nologo --blame-hang-timeout 10m --blame-hang-dump-type none
else
  dotnet build src/TalneRiaWin.vbproj -v q -nologo
  exec mono src/bin/Debug/net48/TalneRia.Win.exe
fi
