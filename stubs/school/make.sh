#!/bin/bash
# Stand-in for the school administration program's databases and its registry entry:
# makes school1.mdb (school.sql) and school2.mdb (school1 + school2.sql), SQLite files, in the
# given folder, and points GetSetting("MivatiaEmis"/"EdusolEmis", "Startup", "database") at
# school1.mdb through Mono's registry files under ~/.mono.
# Usage: make.sh TARGET_FOLDER
set -e
here=$(cd "$(dirname "$0")" && pwd)
[ -n "$1" ] || { echo "usage: $0 TARGET_FOLDER" >&2; exit 1; }
mkdir -p "$1"
target=$(cd "$1" && pwd)

rm -f "$target/school1.mdb" "$target/school2.mdb"
sqlite3 -bail "$target/school1.mdb" < "$here/school.sql"
cp "$target/school1.mdb" "$target/school2.mdb"
sqlite3 -bail "$target/school2.mdb" < "$here/school2.sql"

for app in mivatiaemis edusolemis; do
    dir="$HOME/.mono/registry/CurrentUser/software/vb and vba program settings/$app/startup"
    mkdir -p "$dir"
    printf '<values>\n<value name="database"\ntype="string">%s</value>\n</values>\n' "$target/school1.mdb" > "$dir/values.xml"
done
echo "school1.mdb (EMIS 600100001) and school2.mdb (EMIS 600100002) in $target"
