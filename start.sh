#!/usr/bin/env bash
# Starts the program here: builds it, starts the stand-ins it needs (the SQL Server stand-in on
# 127.0.0.1:14330, CUPS with the cups-pdf printer), points the program's server settings at the
# stand-in, and runs it under Mono (on $DISPLAY, or on a new Xvfb display when none is set).
set -eu
cd "$(dirname "$0")"
PORT=${DELI_SQL_PORT:-14330}
DATA=${DELI_SQL_DATA:-$HOME/.deliclient-sql}
export LANG=ja_JP.UTF-8 MONO_IOMAP=all FONTCONFIG_FILE="$PWD/fonts.conf"

dotnet build stubs/SqlServer/SqlServer.vbproj -v q -nologo >/dev/null
dotnet build src/Deliclient.vbproj -v q -nologo >/dev/null

pgrep -x cupsd >/dev/null || { service cups start >/dev/null 2>&1 || cupsd; sleep 1; }
lpstat -p PDF >/dev/null 2>&1 || lpadmin -p PDF -E -v cups-pdf:/ -m lsb/usr/cups-pdf/CUPS-PDF_opt.ppd || true
lpadmin -d PDF || true

mkdir -p "$DATA"
if ! (exec 3<>/dev/tcp/127.0.0.1/$PORT) 2>/dev/null; then
  mono stubs/SqlServer/bin/Debug/net48/SqlServer.exe --port "$PORT" --data "$DATA" &
  for i in $(seq 50); do (exec 3<>/dev/tcp/127.0.0.1/$PORT) 2>/dev/null && break; sleep 0.2; done
fi

# The program's own settings key (GetSetting's first argument), as Mono keeps it.
APP=$(grep -m1 -o 'GetSetting("[^"]*"' src/modDB.vb | cut -d'"' -f2 | tr 'A-Z' 'a-z')
REG="$HOME/.mono/registry/CurrentUser/software/vb and vba program settings/$APP/prokey"
mkdir -p "$REG"
printf '<values>\n<value name="SQLNIN" type="string">1</value>\n<value name="SQLNAME" type="string">127.0.0.1,%s</value>\n<value name="PCNAME" type="string">%s</value>\n</values>\n' "$PORT" "$(hostname)" > "$REG/values.xml"

if [ -z "${DISPLAY:-}" ]; then
  # Xvfb writes its display number once it takes connections.
  dfile=$(mktemp)
  Xvfb -displayfd 3 -screen 0 1280x1024x24 3>"$dfile" >/dev/null 2>&1 &
  for i in $(seq 100); do [ -s "$dfile" ] && break; sleep 0.1; done
  export DISPLAY=:$(cat "$dfile")
  echo "DISPLAY=$DISPLAY"
fi
exec mono src/bin/Debug/net48/Deliclient.exe
