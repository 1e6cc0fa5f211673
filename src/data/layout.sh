#!/usr/bin/env bash
# Lays out the program's data folder in DIR (default: the current folder), as an installer would:
# DIR/c:/zalsatec silver/ with licence.lic, model/ (model.ana, route.ana, log.ana, data.ana and the
# transfer workbooks etab_candidats.xls, candidat.xls, jury_candidats.xls),
# archives/ (for each exam of route.ana, its archive for the current year, a copy of model.ana),
# sauvegardes/, transfert/ and stats/, and blank placeholders for the documents that the jury export
# copies from textes juridiques/ and aides/. Nothing that is already there is overwritten.
set -euo pipefail
here=$(cd "$(dirname "$0")" && pwd)
root="${1:-.}/c:/zalsatec silver"
mkdir -p "$root/model" "$root/archives" "$root/sauvegardes" "$root/transfert" "$root/stats"

make_db() { # make_db FILE SQL: creates FILE from SQL unless FILE exists
  if [ ! -e "$1" ]; then
    sqlite3 "$1.tmp" < "$2"
    sqlite3 "$1.tmp" "VACUUM;"
    mv "$1.tmp" "$1"
  fi
}
make_db "$root/licence.lic" "$here/licence.sql"
make_db "$root/model/route.ana" "$here/route.sql"
make_db "$root/model/log.ana" "$here/log.sql"
make_db "$root/model/model.ana" "$here/model.sql"
make_db "$root/model/data.ana" "$here/data.sql"
for x in etab_candidats:etab_candidats candidat:etab_candidats jury_candidats:jury_candidats; do
  [ -e "$root/model/${x%%:*}.xls" ] || cp "$here/${x#*:}.xls" "$root/model/${x%%:*}.xls"
done
mkdir -p "$root/textes juridiques" "$root/aides"
for f in "textes juridiques/Arrêté BFEM JUIN 2022" "textes juridiques/Arrêté BFEM MAI 2021" \
         "textes juridiques/Décret n°2018-1102 BFEM" "aides/Manuel module jury 2022"; do
  [ -e "$root/$f.pdf" ] || cp "$here/blank.pdf" "$root/$f.pdf"
done
# The statistics workbooks (model/stats.xls, moyenne.xls, ecart_type.xls) that the exports copy into stats/.
for x in stats moyenne ecart_type; do
  [ -e "$root/model/$x.xls" ] || cp "$here/$x.xls" "$root/model/$x.xls"
done

year=$(date +%Y)
sqlite3 "$root/model/route.ana" "SELECT DISTINCT examen FROM examen;" | while read -r exam; do
  [ -e "$root/archives/$exam$year.ana" ] || cp "$root/model/model.ana" "$root/archives/$exam$year.ana"
done
