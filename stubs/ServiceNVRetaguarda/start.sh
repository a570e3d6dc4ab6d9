#!/usr/bin/env bash
# Stands in for the program's own SOAP service (web mode): builds stubs/ServiceNVRetaguarda (with LordaNor.exe)
# and starts it on 127.0.0.1:$LN_RETAGUARDA_PORTA (8092) in the background; it reaches the
# SQL Server stand-in (LN_SQL_PORTA, 1433) as direct mode does.
# Usage: bash stubs/ServiceNVRetaguarda/start.sh [--parar]
# Address: http://127.0.0.1:PORT/ServiceNVRetaguarda.asmx
set -euo pipefail
aqui="$(cd "$(dirname "$0")" && pwd)"
porta="${LN_RETAGUARDA_PORTA:-8092}"
saida="$aqui/bin/start"
atende() { (exec 3<>"/dev/tcp/127.0.0.1/$1") 2>/dev/null; }

if [ "${1:-}" = "--parar" ]; then
  if [ -f "$saida/retaguarda.$porta.pid" ]; then kill "$(cat "$saida/retaguarda.$porta.pid")" 2>/dev/null || true; rm -f "$saida/retaguarda.$porta.pid"; fi
  for _ in $(seq 50); do atende "$porta" || break; sleep 0.1; done
  exit 0
fi
if atende "$porta"; then echo "ServiceNVRetaguarda stand-in already answers on 127.0.0.1:$porta"; exit 0; fi
if ! saida_build="$(dotnet build "$aqui/ServiceNVRetaguarda.vbproj" -c Release -v q -nologo -o "$saida" 2>&1)"; then
  echo "start.sh: the build failed:" >&2; grep -E " error " <<<"$saida_build" | sort -u >&2; exit 1
fi
MONO_IOMAP=all nohup mono "$saida/ServiceNVRetaguarda.exe" --porta "$porta" >"$saida/retaguarda.$porta.log" 2>&1 &
echo $! >"$saida/retaguarda.$porta.pid"
for _ in $(seq 150); do
  if atende "$porta"; then echo "ServiceNVRetaguarda stand-in answers on 127.0.0.1:$porta"; exit 0; fi
  kill -0 "$(cat "$saida/retaguarda.$porta.pid")" 2>/dev/null || break
  sleep 0.2
done
echo "start.sh: the stand-in did not start:" >&2
cat "$saida/retaguarda.$porta.log" >&2
exit 1
