#!/bin/bash
# Lays out a run folder with the files that WelroRen reads at fixed Windows paths. Mono on Linux takes
# such a path as one file name in the working directory, so the files are written under those names.
# Usage: stubs/runfolder.sh FOLDER DB_PORT
set -e
dir="$1"; port="$2"; root="$(cd "$(dirname "$0")/.." && pwd)"
mkdir -p "$dir"
printf '127.0.0.1,%s\n' "$port" > "$dir/C:\\PeldavioSat\\Welroren\\config.txt"
printf '127.0.0.1:18081\n' > "$dir/C:\\PeldavioSat\\Config\\painel.txt"
blank="$(ls "$root"/src/Resources/*.png 2>/dev/null | head -1)"
for logo in selo1 Recibo logoJalrariaMini atencao logoCiminomini logo; do
  [ -n "$blank" ] && cp "$blank" "$dir/C:\\LogoSYS\\$logo.jpg"
done
true
