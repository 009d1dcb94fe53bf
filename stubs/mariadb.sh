#!/usr/bin/env bash
# Stand-in for the program's database server (SQL Server, not to be had here): starts Debian's
# MariaDB on 127.0.0.1:3306 with its own data folder outside git, then (re)creates NORTHWND from
# EFDBinding/NORTHWND.sql and a handful of sample rows.
set -e
top=$(cd "$(dirname "$0")/.." && pwd)
data=${NORTHWND_DATA:-/tmp/efdbinding-mariadb}
sock=$data/mariadb.sock
if ! mariadb-admin --socket="$sock" ping >/dev/null 2>&1; then
  [ -d "$data/mysql" ] || mariadb-install-db --user=root --datadir="$data" >"$data.install.log" 2>&1
  # MySql.Data 6.9 needs the old collation ids and knows no utf8mb3.
  setsid mariadbd --user=root --datadir="$data" --socket="$sock" --pid-file="$data/mariadb.pid" \
    --bind-address=127.0.0.1 --port=3306 --skip-name-resolve --old-mode=NO_NULL_COLLATION_IDS \
    --character-set-server=utf8mb4 --collation-server=utf8mb4_general_ci >"$data.log" 2>&1 < /dev/null &
  for i in $(seq 60); do mariadb-admin --socket="$sock" ping >/dev/null 2>&1 && break; sleep 0.5; done
fi
mariadb --socket="$sock" -u root <<SQL
DROP DATABASE IF EXISTS NORTHWND;
CREATE DATABASE NORTHWND;
CREATE USER IF NOT EXISTS northwnd@'127.0.0.1' IDENTIFIED BY 'northwnd';
GRANT ALL ON NORTHWND.* TO northwnd@'127.0.0.1';
USE NORTHWND;
SOURCE $top/EFDBinding/NORTHWND.sql;
INSERT INTO Customers (CustomerID, CompanyName, ContactName, City, Country) VALUES
  ('ALFKI', 'Alfreds Futterkiste', 'Maria Anders', 'Berlin', 'Germany'),
  ('ANATR', 'Ana Trujillo Emparedados y helados', 'Ana Trujillo', 'México D.F.', 'Mexico'),
  ('BERGS', 'Berglunds snabbköp', 'Christina Berglund', 'Luleå', 'Sweden'),
  ('PARIS', 'Paris spécialités', 'Marie Bertrand', 'Paris', 'France');
INSERT INTO Orders (OrderID, CustomerID, OrderDate, RequiredDate, ShippedDate, Freight, ShipName, ShipAddress, ShipCity, ShipCountry) VALUES
  (10643, 'ALFKI', '1997-08-25', '1997-09-22', '1997-09-02', 29.46, 'Alfreds Futterkiste', 'Obere Str. 57', 'Berlin', 'Germany'),
  (10692, 'ALFKI', '1997-10-03', '1997-10-31', '1997-10-13', 61.02, 'Alfreds Futterkiste', 'Obere Str. 57', 'Berlin', 'Germany'),
  (10702, 'ALFKI', '1997-10-13', '1997-11-24', '1997-10-21', 23.94, 'Alfreds Futterkiste', 'Obere Str. 57', 'Berlin', 'Germany'),
  (10308, 'ANATR', '1996-09-18', '1996-10-16', '1996-09-24', 1.61, 'Ana Trujillo Emparedados y helados', 'Avda. de la Constitución 2222', 'México D.F.', 'Mexico'),
  (10278, 'BERGS', '1996-08-12', '1996-09-09', '1996-08-16', 92.69, 'Berglunds snabbköp', 'Berguvsvägen 8', 'Luleå', 'Sweden');
SQL
