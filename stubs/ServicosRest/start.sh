#!/usr/bin/env bash
# Stands in for the outside REST services (PluggTo hub, Napp, Zenvia and Comtele SMS, WhatsGW): builds and
# starts stubs/ServicosRest on 127.0.0.1:$LN_SERVICOSREST_PORTA (8091) in the background.
# Usage: bash stubs/ServicosRest/start.sh [--parar]
# Addresses: http://127.0.0.1:PORT/plugg, /napp, /zenvia, /comtele, /whatsgw (the program reads them from
# LN_PLUGG_URL, LN_NAPP_URL, LN_ZENVIA_URL, LN_COMTELE_URL, LN_WHATSGW_URL; these are the defaults).
set -euo pipefail
aqui="$(cd "$(dirname "$0")" && pwd)"
porta="${LN_SERVICOSREST_PORTA:-8091}"
saida="$aqui/bin/start"
atende() { (exec 3<>"/dev/tcp/127.0.0.1/$1") 2>/dev/null; }

if [ "${1:-}" = "--parar" ]; then
  if [ -f "$saida/servicosrest.$porta.pid" ]; then kill "$(cat "$saida/servicosrest.$porta.pid")" 2>/dev/null || true; rm -f "$saida/servicosrest.$porta.pid"; fi
  for _ in $(seq 50); do atende "$porta" || break; sleep 0.1; done
  exit 0
fi
if atende "$porta"; then echo "ServicosRest stand-in already answers on 127.0.0.1:$porta"; exit 0; fi
dotnet build "$aqui/ServicosRest.vbproj" -v q -nologo -o "$saida" >/dev/null
nohup mono "$saida/ServicosRest.exe" --porta "$porta" >"$saida/servicosrest.$porta.log" 2>&1 &
echo $! >"$saida/servicosrest.$porta.pid"
for _ in $(seq 100); do
  if atende "$porta"; then echo "ServicosRest stand-in answers on 127.0.0.1:$porta"; exit 0; fi
  kill -0 "$(cat "$saida/servicosrest.$porta.pid")" 2>/dev/null || break
  sleep 0.2
done
echo "start.sh: the stand-in did not start:" >&2
cat "$saida/servicosrest.$porta.log" >&2
exit 1
