#!/bin/sh
# Stand-in for an installed SA-SAMS: makes its database (a SQLite file, which the Jet OLE DB
# stand-in reads as an .mdb) from schema.sql and a data file, and points the registry value the
# program reads at it, as SA-SAMS's installation does:
#   HKCU\Software\VB and VBA Program Settings\MivatiaEmis\Startup, value Database.
# Mono keeps that key for the current user in ~/.mono/registry/CurrentUser/<key in lower case>/values.xml.
# Usage: make-sasams.sh [database [data.sql]]   (defaults: SASAMS.mdb and data.sql beside this script)
set -e
here=$(cd "$(dirname "$0")" && pwd)
db=${1:-$here/SASAMS.mdb}
data=${2:-$here/data.sql}

mkdir -p "$(dirname "$db")"
db=$(cd "$(dirname "$db")" && pwd)/$(basename "$db")
rm -f "$db"
cat "$here/schema.sql" "$data" | sqlite3 -bail "$db"

key="$HOME/.mono/registry/CurrentUser/software/vb and vba program settings/mivatiaemis/startup"
mkdir -p "$key"
value=$(printf '%s' "$db" | sed -e 's/&/\&amp;/g' -e 's/</\&lt;/g' -e 's/>/\&gt;/g')
cat > "$key/values.xml" <<XML
<values>
<value name="Database"
type="string">$value</value>
</values>
XML
echo "$db"
