#!/usr/bin/env bash
# Stands in for the outside services (licence and NCM, postcode, NF-e issuing, credit bureau): builds and starts
# stubs/Servicos on 127.0.0.1:$LN_SERVICOS_PORTA (8090) in the background.
# Usage: bash stubs/Servicos/start.sh [--parar]
# Addresses: http://127.0.0.1:PORT/admservicenv.asmx (licence, NCM), /dne/service.asmx (postcode),
# /invoicy/producao and /invoicy/homologacao (NF-e issuing), /boavista (credit bureau).
set -euo pipefail
aqui="$(cd "$(dirname "$0")" && pwd)"
porta="${LN_SERVICOS_PORTA:-8090}"
saida="$aqui/bin/start"
atende() { (exec 3<>"/dev/tcp/127.0.0.1/$1") 2>/dev/null; }

if [ "${1:-}" = "--parar" ]; then
  if [ -f "$saida/servicos.$porta.pid" ]; then kill "$(cat "$saida/servicos.$porta.pid")" 2>/dev/null || true; rm -f "$saida/servicos.$porta.pid"; fi
  for _ in $(seq 50); do atende "$porta" || break; sleep 0.1; done
  exit 0
fi
if atende "$porta"; then echo "Servicos stand-in already answers on 127.0.0.1:$porta"; exit 0; fi
dotnet build "$aqui/Servicos.vbproj" -v q -nologo -o "$saida" >/dev/null
nohup mono "$saida/Servicos.exe" --porta "$porta" >"$saida/servicos.$porta.log" 2>&1 &
echo $! >"$saida/servicos.$porta.pid"
for _ in $(seq 100); do
  if atende "$porta"; then echo "Servicos stand-in answers on 127.0.0.1:$porta"; exit 0; fi
  kill -0 "$(cat "$saida/servicos.$porta.pid")" 2>/dev/null || break
  sleep 0.2
done
echo "start.sh: the stand-in did not start:" >&2
cat "$saida/servicos.$porta.log" >&2
exit 1
