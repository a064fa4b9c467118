#!/usr/bin/env bash
# Stand-in for the cubing machine (a scale and dimensioner), a device that can't be had here: it keeps its
# table TbServiceInt in a SQLite database that the library reads through the OLE DB stand-in.
#   maquina.sh criar PASTA                              station folder: cubagem.db and cubagem.txt (windir=PASTA)
#   maquina.sh peso PASTA PESO                          records a weight, stamped now
#   maquina.sh medidas PASTA ALTURA LARGURA COMPRIMENTO records the dimensions, stamped now
#   maquina.sh calibrar PASTA                           completes a calibration request
set -eu
acao=$1 pasta=$(realpath -m "$2")
shift 2
db="$pasta/cubagem.db"
case "$acao" in
  criar)
    mkdir -p "$pasta"
    rm -f "$db"
    sqlite3 "$db" < "$(dirname "$0")/TbServiceInt.sql"
    echo "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=$db" > "$pasta/cubagem.txt" ;;
  peso)
    sqlite3 "$db" ".parameter set @peso $1" \
      "INSERT INTO TbServiceInt (vlPeso, dtPeso) VALUES (@peso, datetime('now', 'localtime'))" ;;
  medidas)
    sqlite3 "$db" ".parameter set @altura $1" ".parameter set @largura $2" ".parameter set @comprimento $3" \
      "INSERT INTO TbServiceInt (vlAltura, vlLargura, vlComprimento, dtMedida)
       VALUES (@altura, @largura, @comprimento, datetime('now', 'localtime'))" ;;
  calibrar)
    sqlite3 "$db" "UPDATE TbServiceInt SET stCalibrado = TRUE, stCalibrar = FALSE WHERE stCalibrar" ;;
  *) echo "uso: $0 criar|peso|medidas|calibrar PASTA [valores]" >&2; exit 2 ;;
esac
