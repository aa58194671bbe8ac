#!/bin/bash
# Starts what the kiosk reaches here in place of the club's servers: the local MariaDB with the
# games_db database and user that MySQLDB uses (schema from src/schema.sql, sample rows from
# sample.sql when the table is empty), and GameClubStubs on 127.0.0.1:8085 (the games service,
# BoardGameGeek and GameUPC stand-ins). Waits until both answer.
set -e
here="$(cd "$(dirname "$0")" && pwd)"
if ! mysqladmin ping >/dev/null 2>&1; then
  mkdir -p /run/mysqld && chown mysql:mysql /run/mysqld
  (mysqld_safe --user=mysql >/dev/null 2>&1 &)
  for i in $(seq 60); do mysqladmin ping >/dev/null 2>&1 && break; sleep 1; done
fi
mysql -uroot <<'SQL'
CREATE DATABASE IF NOT EXISTS games_db;
CREATE USER IF NOT EXISTS 'games_user'@'%' IDENTIFIED BY 'YOUR_PASSWORD_HERE';
GRANT ALL ON games_db.* TO 'games_user'@'%';
SQL
mysql -uroot games_db < "$here/../src/schema.sql"
if [ "$(mysql -uroot -N games_db -e 'SELECT COUNT(*) FROM board_games')" = 0 ]; then
  mysql -uroot games_db < "$here/sample.sql"
fi
url=http://127.0.0.1:8085/games/get_board_games.php
if ! curl -sf -o /dev/null $url; then
  dotnet build -nologo -v q "$here/GameClubStubs"
  nohup mono "$here/GameClubStubs/bin/Debug/net48/GameClubStubs.exe" "$here" > "$here/GameClubStubs/bin/stubs.log" 2>&1 &
  for i in $(seq 60); do curl -sf -o /dev/null $url && break; sleep 1; done
fi
curl -sf -o /dev/null $url
