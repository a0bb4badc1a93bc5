#!/usr/bin/env bash
# ./run.sh test   installs what is missing, prepares MariaDB, builds, and runs the tests
# ./run.sh start  the same preparation, then starts the program with its stand-ins
set -euo pipefail
cd "$(dirname "$0")"
export MONO_IOMAP=all DOTNET_CLI_TELEMETRY_OPTOUT=1 DOTNET_NOLOGO=1

paquetes=(mono-runtime mono-devel libmono-system-windows-forms4.0-cil libmono-system-web4.0-cil mariadb-server xvfb)
falta=()
for p in "${paquetes[@]}"; do dpkg -s "$p" >/dev/null 2>&1 || falta+=("$p"); done
if ((${#falta[@]})); then
  apt-get update -q
  DEBIAN_FRONTEND=noninteractive apt-get install -y -q "${falta[@]}"
fi

# MariaDB with the program's user, its database and the tests' one.
mysqladmin ping >/dev/null 2>&1 || service mariadb start
mysql -e "CREATE USER IF NOT EXISTS 'velveza'@'localhost' IDENTIFIED BY 'velveza';"
for bd in velveza velveza_test; do
  mysql -e "CREATE DATABASE IF NOT EXISTS $bd; GRANT ALL ON $bd.* TO 'velveza'@'localhost';"
  mysql "$bd" < src/schema.sql
done

dotnet build -v q -nologo stubs/licencias/Licencias.vbproj
dotnet build -v q -nologo stubs/com/ComStubs.vbproj
dotnet build -v q -nologo src/VelveZa.vbproj
cp stubs/com/bin/Debug/net48/ComStubs.dll src/bin/Debug/net48/

# A display for the windows: the current one, else Xvfb.
if [ -z "${DISPLAY:-}" ]; then
  Xvfb :99 -screen 0 1280x1024x24 -nolisten tcp >/dev/null 2>&1 &
  export DISPLAY=:99
  for _ in $(seq 50); do [ -e /tmp/.X11-unix/X99 ] && break; sleep 0.1; done
fi

# The licence server's stand-in answers the program's http:// requests as their proxy.
mono stubs/licencias/bin/Debug/net48/Licencias.exe 8099 >/dev/null &
licencias=$!
trap 'kill $licencias 2>/dev/null' EXIT

case "${1:-}" in
  test)
    dotnet build -v q -nologo tests/VelveZa.Tests.vbproj
    http_proxy=http://127.0.0.1:8099 dotnet test --no-build tests/VelveZa.Tests.vbproj ;;
  start)
    http_proxy=http://127.0.0.1:8099 mono src/bin/Debug/net48/VelveZa.exe ;;
  *) echo "usage: $0 test|start" >&2; exit 2 ;;
esac
