#!/bin/sh
# Installs the label printer stand-in (Etiqueta.sh) where MireVio, working in PASTA, runs
# C:\MaquinaCubagem\Etiqueta.bat. Under Mono, Shell first looks for a file of that literal name in the working
# folder, then runs it with the backslashes turned into slashes, C:/MaquinaCubagem/Etiqueta.bat: both are needed.
#   instalar.sh PASTA
set -e
cd "$1"
mkdir -p C:/MaquinaCubagem
cp "$(dirname "$(readlink -f "$0")")/Etiqueta.sh" 'C:\MaquinaCubagem\Etiqueta.bat'
ln -sf '../../C:\MaquinaCubagem\Etiqueta.bat' C:/MaquinaCubagem/Etiqueta.bat
