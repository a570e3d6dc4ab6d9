#!/usr/bin/env bash
# Stands in for the NF-e library ACBrNFe32: builds libACBrNFe32.so from ACBrNFe32.c into each
# folder given (the folders holding LordaNor.exe); Mono loads it for DllImport "ACBrNFe32.dll".
# Usage: bash stubs/ACBr/build.sh DIR...
set -euo pipefail
aqui="$(cd "$(dirname "$0")" && pwd)"
command -v cc >/dev/null || { apt-get update -qq && DEBIAN_FRONTEND=noninteractive apt-get install -y -qq gcc >/dev/null; }
for d in "$@"; do
  cc -shared -fPIC -O2 -o "$d/libACBrNFe32.so" "$aqui/ACBrNFe32.c"
done
