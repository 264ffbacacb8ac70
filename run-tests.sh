#!/usr/bin/env bash
# Builds both programs and their tests, starts MariaDB (as root, when it isn't running) with the
# test database of App/tests/setup.sql, PostgreSQL with that of App/tests/sqlserver-setup.sql
# and the SQL Server stand-in of stubs/sqlserver on port 11433, runs every test under Xvfb and
# prints "N passed, N failed".
set -u
cd "$(dirname "$0")"
export MONO_IOMAP=all
socket=/run/mysqld/mysqld.sock
if ! mariadb-admin --socket=$socket ping >/dev/null 2>&1 && command -v mariadbd >/dev/null; then
  install -d -o mysql -g mysql /run/mysqld
  [ -d /var/lib/mysql/mysql ] || mariadb-install-db --user=mysql --datadir=/var/lib/mysql >/dev/null
  /usr/sbin/mariadbd --user=mysql --datadir=/var/lib/mysql --socket=$socket --bind-address=127.0.0.1 --port=3306 >/tmp/mariadb.log 2>&1 &
  for i in $(seq 30); do mariadb-admin --socket=$socket ping >/dev/null 2>&1 && break; sleep 1; done
fi
mariadb --socket=$socket < App/tests/setup.sql || echo "MariaDB is not there: the database tests will fail"
if command -v pg_ctlcluster >/dev/null; then
  pg_ctlcluster "$(ls /usr/lib/postgresql | sort -n | tail -1)" main start 2>/dev/null
  (cd / && su postgres -c "psql -q -v ON_ERROR_STOP=1") < App/tests/sqlserver-setup.sql || echo "PostgreSQL is not there: the SQL Server tests will fail"
fi
/usr/bin/python3 stubs/sqlserver/tds_server.py --port 11433 >/tmp/sqlserver-stand-in.log 2>&1 &
standin=$!
trap 'kill $standin 2>/dev/null' EXIT
for i in $(seq 20); do (echo >/dev/tcp/127.0.0.1/11433) 2>/dev/null && break; sleep 0.5; done
dotnet build App/tests/AppTests.vbproj -c Release -v q -nologo && dotnet build yacgencl/tests/yacgencl.Tests.csproj -c Release -v q -nologo || exit 1
runner=~/.nuget/packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe
timeout 1500 xvfb-run -a -s "-screen 0 1280x1024x24" mono "$runner" App/tests/bin/Release/net48/AppTests.dll \
  yacgencl/tests/bin/Release/net48/yacgencl.Tests.dll -noshadow -xml test-results.xml
python3 - <<'PY'
import xml.etree.ElementTree as tree, sys
assemblies = tree.parse("test-results.xml").getroot().findall("assembly")
passed = sum(int(a.get("passed")) for a in assemblies)
failed = sum(int(a.get("failed")) + int(a.get("errors", 0)) for a in assemblies)
print(f"{passed} passed, {failed} failed")
sys.exit(1 if failed or not passed else 0)
PY
