#!/usr/bin/env bash
# One transfer from accounting on the sample files of start/samples, into archive 001, log printed.
# Working folder: TRA740_RUN_DIR (/tmp/tra740-run). Under Mono, C:\PRG\... is C:/PRG/... in it (MONO_IOMAP=all);
# the folder of the files is also reachable as "C:\DATI\" (one name), as Directory.GetFiles in _CheckFile looks it up.
set -euo pipefail
root=$(cd "$(dirname "$0")/.." && pwd)
run=${TRA740_RUN_DIR:-/tmp/tra740-run}
exe="$root/start/bin/Debug/net48/Tra740.exe"
[ -f "$exe" ] || dotnet build "$root/start/Start.csproj"
bash "$root/db/start.sh"
mysql --socket="${TRA740_DB_DIR:-/tmp/tra740-mariadb}/mariadb.sock" -uroot < "$root/start/archivio.sql"
rm -rf "$run" && mkdir -p "$run/C:/PRG/2025/740-2025" "$run/C:/DATI"
sed "s/^Port=.*/Port=${TRA740_DB_PORT:-3306}/" "$root/RALNELIA.daltadex.Base.Doap_Tra740/install/DBCONFIG.INI" > "$run/C:/PRG/DBCONFIG.INI"
cp "$root"/RALNELIA.daltadex.Base.Doap_Tra740/install/{MESSAGGI,CODCAMPI}.XML "$run/C:/PRG/2025/740-2025/"
cp "$root"/start/samples/740-* "$run/C:/DATI/"
ln -s C:/DATI "$run/C:\\DATI\\"
cd "$run"
# program drive, archive drive, folder of the files, archive, operator type, print the log, IMP link, PF, CTB
MONO_IOMAP=all xvfb-run -a mono "$exe" C: C: 'C:\DATI' 001 1 1 0 0 0
