#!/usr/bin/env bash
# Builds everything, starts the database stand-in and runs the xunit tests under Mono (arguments go to the runner, e.g. -class LordaNor.Tests.X).
set -euo pipefail
cd "$(dirname "$0")/.."
# the tests' own database and ports: the program's database (lordanor, 1433) and its SOAP service (8092) keep only their own rows
export LN_PG_BANCO=${LN_TESTES_BANCO:-lordanor_testes} LN_SQL_PORTA=${LN_TESTES_PORTA:-1434} LN_RETAGUARDA_PORTA=${LN_TESTES_RETAGUARDA_PORTA:-8093}
# the program reads the hub's and the gateways' addresses, which the tests' stand-in answers on LN_SERVICOSREST_PORTA
rest=http://127.0.0.1:${LN_SERVICOSREST_PORTA:-8091}
export LN_PLUGG_URL=${LN_PLUGG_URL:-$rest/plugg} LN_NAPP_URL=${LN_NAPP_URL:-$rest/napp} LN_ZENVIA_URL=${LN_ZENVIA_URL:-$rest/zenvia} LN_COMTELE_URL=${LN_COMTELE_URL:-$rest/comtele} LN_WHATSGW_URL=${LN_WHATSGW_URL:-$rest/whatsgw}
dotnet build LordaNor.sln -c Release -v q -nologo
# the NF-e library's native stand-in, beside LordaNor.exe and the tests
bash stubs/ACBr/build.sh 002_LordaNor/src/bin/Release/net48
bash stubs/ACBr/build.sh tests/LordaNor.Tests/bin/Release/net48
bash stubs/SqlServer/start.sh --recriar
# the other stand-ins the tests reach (each start.sh builds it if needed and waits for its port)
outros() {
  for s in stubs/*/start.sh; do
    [ "$s" = stubs/SqlServer/start.sh ] || { bash "$s" --parar; bash "$s"; }
  done
}
outros
out=tests/LordaNor.Tests/bin/Release/net48
runner=$(ls ~/.nuget/packages/xunit.runner.console/2.9.3/tools/net472/xunit.console.exe)
log=$(mktemp)
set +e
# Mono's file dialog opens where its last run left it ($HOME/.mono): the tests run with a home of their own.
# Mono now and then dies in native code (libgdiplus) before the runner's summary: the run is made once more then, on a new database
# (its crash reporter can hang after such a death: a run that outlasts 10 minutes is ended)
for vez in 1 2; do
  # (the SOAP service's pooled connections to the database stand-in end with it, so the other stand-ins start again too)
  [ "$vez" = 1 ] || { bash stubs/SqlServer/start.sh --recriar; outros; }
  HOME=$(mktemp -d) MONO_IOMAP=all xvfb-run -a timeout -k 10 600 mono "$runner" "$out/LordaNor.Tests.dll" -noshadow -nocolor -parallel none "$@" | tee "$log"
  rc=${PIPESTATUS[0]}
  grep -a -q "=== TEST EXECUTION SUMMARY ===" "$log" && break
  echo "run.sh: the runner ended without its summary (exit $rc)"
done
set -e
line=$(grep -a -E "Total: [0-9]+, Errors: [0-9]+, Failed: [0-9]+" "$log" | tail -1)
total=$(sed -E 's/.*Total: ([0-9]+).*/\1/' <<<"$line")
errors=$(sed -E 's/.*Errors: ([0-9]+).*/\1/' <<<"$line")
failed=$(sed -E 's/.*Failed: ([0-9]+).*/\1/' <<<"$line")
skipped=$(sed -E 's/.*Skipped: ([0-9]+).*/\1/' <<<"$line")
echo "$((total - failed - skipped)) passed, $((failed + errors)) failed, $skipped skipped"
exit $rc
