#!/usr/bin/env bash
# Starts MireVio as the station runs it, on the current display, as root: prepares the station folder (the machine
# stand-in's database and cubagem.txt, windir, the label printer stand-in), then runs the TELREBEX stand-in and
# MireVio, in that folder, inside the network stand-in. When the window closes, the TELREBEX stand-in ends and the
# namespace is removed.
#   003_MireVio/iniciar.sh [PASTA]      (the station folder, /tmp/estacao by default)
set -eu
raiz=$(cd "$(dirname "$0")/.." && pwd)
pasta=$(realpath -m "${1:-/tmp/estacao}")
"$raiz/stubs/maquina/maquina.sh" criar "$pasta"
sh "$raiz/stubs/impressora/instalar.sh" "$pasta"
export windir=$pasta
cd "$pasta"
exec "$raiz/stubs/rede/na-rede.sh" bash -c '
  python3 "$1/stubs/telrebex/telrebex.py" & servidor=$!
  trap "kill $servidor" EXIT
  mono "$1/003_MireVio/src/bin/Debug/net48/MireVio.exe"' iniciar "$raiz"
