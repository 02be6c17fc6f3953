#!/bin/bash
# scripts/db-setup.sh [dbname] [--reset]
# Starts MariaDB (sql_mode=NO_ENGINE_SUBSTITUTION) if it is not running, creates the program's
# user dtepro/dtepro and loads src/lubricantes_obvevia.sql into the database (default dtepro)
# when it does not exist yet; --reset drops and reloads it. Installs nothing; safe to run again.
set -e
cd "$(dirname "$0")/.."

DB=dtepro
RESET=0
for a in "$@"; do
  case "$a" in
    --reset) RESET=1 ;;
    *) DB="$a" ;;
  esac
done
if ! [[ "$DB" =~ ^[a-zA-Z0-9_]+$ ]]; then echo "db-setup: nombre de base inválido: $DB" >&2; exit 1; fi

DUMP=src/lubricantes_obvevia.sql
MODO=NO_ENGINE_SUBSTITUTION
CNF=/etc/mysql/mariadb.conf.d/60-dtepro.cnf

# Non-strict server mode: the program puts '' and culture-formatted numbers into numeric columns.
if [ -d /etc/mysql/mariadb.conf.d ] && ! grep -qs "sql_mode=$MODO" "$CNF"; then
  printf '[mysqld]\nsql_mode=%s\n' "$MODO" > "$CNF"
fi

if ! mysqladmin ping >/dev/null 2>&1; then
  [ -d /var/lib/mysql/mysql ] || mariadb-install-db --user=mysql >/dev/null
  mkdir -p /run/mysqld && chown mysql:mysql /run/mysqld 2>/dev/null || true
  if ! service mariadb start >/dev/null 2>&1; then
    (mysqld_safe --sql-mode=$MODO >/dev/null 2>&1 &)
  fi
  for i in $(seq 1 60); do mysqladmin ping >/dev/null 2>&1 && break; sleep 1; done
  mysqladmin ping >/dev/null 2>&1 || { echo "db-setup: MariaDB no arrancó" >&2; exit 1; }
fi

# A server started before the config file existed still gets the mode.
mysql -uroot -e "SET GLOBAL sql_mode='$MODO'"

mysql -uroot <<'EOF'
CREATE USER IF NOT EXISTS 'dtepro'@'%' IDENTIFIED BY 'dtepro';
CREATE USER IF NOT EXISTS 'dtepro'@'localhost' IDENTIFIED BY 'dtepro';
GRANT ALL PRIVILEGES ON *.* TO 'dtepro'@'%';
GRANT ALL PRIVILEGES ON *.* TO 'dtepro'@'localhost';
FLUSH PRIVILEGES;
EOF

if [ "$RESET" = 1 ]; then
  mysql -uroot -e "DROP DATABASE IF EXISTS \`$DB\`"
fi

EXISTE=$(mysql -uroot -N -e "SELECT COUNT(*) FROM information_schema.SCHEMATA WHERE SCHEMA_NAME='$DB'")
if [ "$EXISTE" = 0 ]; then
  # Same steps as f_nuevaconexion.AdaptarScriptSql: strip DEFINER, CREATE DATABASE and USE from
  # the dump, then prepend its own CREATE DATABASE ... utf8mb4 and USE, and run it as the
  # program's user.
  {
    echo "CREATE DATABASE IF NOT EXISTS \`$DB\` CHARACTER SET utf8mb4 COLLATE utf8mb4_general_ci;"
    echo "USE \`$DB\`;"
    echo
    perl -0pe 's/\r\n?/\n/g; s/DEFINER=`[^`]+`@`[^`]+`\s*//gi; s/CREATE\s+DATABASE\s+.*?;//gis; s/USE\s+`?[^`;\r\n]+`?\s*;//gi; s/Base de datos: `lubricantes_obvevia`/Base de datos: `'"$DB"'`/g' "$DUMP"
  } | mysql -h 127.0.0.1 -P 3306 -udtepro -pdtepro
  echo "db-setup: base $DB cargada desde $DUMP"
fi
