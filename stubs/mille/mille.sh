# Stand-in for the Mille ODBC data source (SQLite through unixodbc + libsqliteodbc).
# Usage: . stubs/mille/mille.sh   (creates $MILLE_DB if missing, default ~/.mille/mille.db, and exports ODBCINI)
_mille_dir=$(cd "$(dirname "${BASH_SOURCE:-$0}")" && pwd)
MILLE_DB=${MILLE_DB:-$HOME/.mille/mille.db}
mkdir -p "$(dirname "$MILLE_DB")"
[ -f "$MILLE_DB" ] || sqlite3 "$MILLE_DB" < "$_mille_dir/pazienti.sql"
ODBCINI=$(dirname "$MILLE_DB")/odbc.ini
sed "s|@DB@|$MILLE_DB|" "$_mille_dir/odbc.ini" > "$ODBCINI"
export MILLE_DB ODBCINI
echo "export ODBCINI=$ODBCINI"
