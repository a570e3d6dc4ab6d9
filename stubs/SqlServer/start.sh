#!/usr/bin/env bash
# Stands in for SQL Server: starts PostgreSQL, creates the database from 002_LordaNor/db/*.sql when new
# (schema.sql first, then the other scripts; or with --recriar), and starts the TDS stand-in on 127.0.0.1:$LN_SQL_PORTA (1433) in the background.
# Usage: bash stubs/SqlServer/start.sh [--recriar] [--parar]
set -euo pipefail
aqui="$(cd "$(dirname "$0")" && pwd)"
raiz="$(cd "$aqui/../.." && pwd)"
porta="${LN_SQL_PORTA:-1433}"
banco="${LN_PG_BANCO:-lordanor}"
saida="$aqui/bin/start"
recriar=0
parar=0
for a in "$@"; do
  case "$a" in
    --recriar) recriar=1 ;;
    --parar) parar=1 ;;
  esac
done

atende() { (exec 3<>"/dev/tcp/127.0.0.1/$1") 2>/dev/null; }

parar_servidor() {
  if [ -f "$saida/servidor.$porta.pid" ]; then
    kill "$(cat "$saida/servidor.$porta.pid")" 2>/dev/null || true
    rm -f "$saida/servidor.$porta.pid"
    for _ in $(seq 50); do atende "$porta" || break; sleep 0.1; done
  fi
}

if [ "$parar" = 1 ]; then parar_servidor; exit 0; fi

# PostgreSQL (Debian's cluster tools)
if ! command -v pg_ctlcluster >/dev/null; then
  apt-get update -qq && DEBIAN_FRONTEND=noninteractive apt-get install -y -qq postgresql >/dev/null
fi
versao="$(ls /usr/lib/postgresql | sort -n | tail -1)"
if ! pg_lsclusters -h | awk -v v="$versao" '$1 == v && $2 == "main"' | grep -q .; then
  pg_createcluster "$versao" main >/dev/null
fi
pg_ctlcluster "$versao" main start >/dev/null 2>&1 || true
pgporta="$(pg_lsclusters -h | awk -v v="$versao" '$1 == v && $2 == "main" {print $3}')"
for _ in $(seq 60); do pg_isready -q -h 127.0.0.1 -p "$pgporta" && break; sleep 0.5; done
psqlpg() { runuser -u postgres -- psql -X -q -v ON_ERROR_STOP=1 -p "$pgporta" "$@"; }

cnpg="Host=127.0.0.1;Port=$pgporta;Username=lordanor;Password=lordanor;Database=$banco"

if [ "$recriar" = 0 ] && atende "$porta"; then
  echo "SqlServer stand-in already answers on 127.0.0.1:$porta"
  exit 0
fi

# the stand-in itself
dotnet build "$aqui/SqlServer.vbproj" -v q -nologo -o "$saida" >/dev/null

if [ "$(psqlpg -tAc "select count(*) from pg_roles where rolname = 'lordanor'")" = 0 ]; then
  psqlpg -c "create role lordanor login password 'lordanor'"
fi
novo=0
if [ "$recriar" = 1 ]; then
  parar_servidor
  psqlpg -c "drop database if exists $banco with (force)"
fi
if [ "$(psqlpg -tAc "select count(*) from pg_database where datname = '$banco'")" = 0 ]; then
  psqlpg -c "create database $banco owner lordanor"
  psqlpg -d "$banco" <"$aqui/preparo.sql" >/dev/null
  psqlpg -c "alter database $banco set search_path = public, tsql, ext" -c "alter database $banco set datestyle = 'ISO, DMY'"
  novo=1
else
  # a database made before: its functions are brought up to date (operators and casts it has stay)
  psqlpg -d "$banco" -v ON_ERROR_STOP=0 <"$aqui/preparo.sql" >/dev/null 2>&1 || true
fi
if [ "$novo" = 1 ]; then
  # schema.sql first, then the other scripts (rows) in name order
  for f in "$raiz"/002_LordaNor/db/schema.sql "$raiz"/002_LordaNor/db/*.sql; do
    [ -e "$f" ] || continue
    [ "$f" != "$raiz/002_LordaNor/db/schema.sql" ] || [ "${carregado:-}" != 1 ] || continue
    [ "$f" != "$raiz/002_LordaNor/db/schema.sql" ] || carregado=1
    if ! mono "$saida/SqlServer.exe" --pg "$cnpg" --init "$f"; then
      echo "start.sh: $f failed; the database is dropped" >&2
      psqlpg -c "drop database if exists $banco with (force)"
      exit 1
    fi
  done
fi

nohup mono "$saida/SqlServer.exe" --porta "$porta" --pg "$cnpg" >"$saida/servidor.$porta.log" 2>&1 &
echo $! >"$saida/servidor.$porta.pid"
for _ in $(seq 100); do
  if atende "$porta"; then echo "SqlServer stand-in answers on 127.0.0.1:$porta (PostgreSQL database $banco)"; exit 0; fi
  kill -0 "$(cat "$saida/servidor.$porta.pid")" 2>/dev/null || break
  sleep 0.2
done
echo "start.sh: the stand-in did not start:" >&2
cat "$saida/servidor.$porta.log" >&2
exit 1
