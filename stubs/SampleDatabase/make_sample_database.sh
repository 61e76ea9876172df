#!/bin/sh
# Stands in for the competition controller, which normally produces each team's company database.
# Builds stubs/SampleDatabase/AB_T1P5.dat (competition AB, team 1, current period 5) with sqlite3
# from the schema in src/CompanyDatabase.sql and the rows in sample_data.sql.
set -e
here=$(cd "$(dirname "$0")" && pwd)
db="$here/AB_T1P5.dat"
rm -f "$db" "$here/AB_T1P5.ldb"
sqlite3 -bail "$db" < "$here/../../src/CompanyDatabase.sql"
sqlite3 -bail "$db" < "$here/sample_data.sql"
echo "made $db"
