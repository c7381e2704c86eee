#!/usr/bin/env bash
# Sourced by tools/start.sh, tools/test.sh and .ci/run: starts what the tester needs on this
# machine (MariaDB and PostgreSQL with the schemas of src/db, Xvfb, the jig's serial line) and
# exports the settings that point the program at them.
ROOT=$(cd "$(dirname "${BASH_SOURCE[0]}")/.." && pwd)
RUN=${TESTER_RUN_DIR:-/tmp/tester-run}
mkdir -p "$RUN"

export TESTER_MYSQL_SERVER=127.0.0.1
export TESTER_PG_HOST=127.0.0.1
export DISPLAY=${DISPLAY:-:99}
export MONO_IOMAP=all
export VISA_SIM_FILE=${VISA_SIM_FILE:-$ROOT/stubs/instruments.ini}
export VISA_SIM_TRANSCRIPT=${VISA_SIM_TRANSCRIPT:-$RUN/instruments.log}
export CAMERA_SIM_NAMES=${CAMERA_SIM_NAMES:-USB Camera A;USB Camera B}
# Mono's SerialPort needs set_signal mapped to isatty to open a pseudo-terminal (shared NOTES).
export MONO_CONFIG=$RUN/mono-config
sed 's|^\(\s*<dllmap dll="MonoPosixHelper"\)|<dllmap dll="MonoPosixHelper" name="set_signal" target="libc.so.6" os="!windows"><dllentry dll="libc.so.6" name="set_signal" target="isatty"/></dllmap>\n\1|' /etc/mono/config > "$MONO_CONFIG"

start_databases() {
  service mariadb start >/dev/null 2>&1 || service mysql start >/dev/null 2>&1
  for _ in $(seq 30); do mysqladmin ping >/dev/null 2>&1 && break; sleep 1; done
  mysql < "$ROOT/src/db/users.sql"
  mysql < "$ROOT/src/db/mysql-schema.sql"
  pg_ctlcluster "$(ls /etc/postgresql | head -1)" main start >/dev/null 2>&1 || true
  for _ in $(seq 30); do su postgres -c "pg_isready -q" && break; sleep 1; done
  su postgres -c "psql -q -f '$ROOT/src/db/users-postgres.sql'" >/dev/null
  su postgres -c "psql -q -d mes-data -f '$ROOT/src/db/postgres-schema.sql'" >/dev/null
  su postgres -c "psql -q -d mes-data -c 'GRANT ALL ON ALL TABLES IN SCHEMA public TO mes_user; GRANT ALL ON ALL SEQUENCES IN SCHEMA public TO mes_user'" >/dev/null
}

start_display() {
  if ! xdpyinfo -display "$DISPLAY" >/dev/null 2>&1; then
    Xvfb "$DISPLAY" -screen 0 1920x1080x24 >/dev/null 2>&1 &
    for _ in $(seq 20); do xdpyinfo -display "$DISPLAY" >/dev/null 2>&1 && break; sleep 0.5; done
  fi
}

# The jig's serial line: /dev/ttyUSB90 for the program, $RUN/jigpeer for the jig stand-in.
start_serial_line() {
  pkill -f "link=/dev/ttyUSB90" 2>/dev/null || true
  socat -d pty,raw,echo=0,link=/dev/ttyUSB90 pty,raw,echo=0,link="$RUN/jigpeer" >/dev/null 2>&1 &
  for _ in $(seq 20); do [ -e /dev/ttyUSB90 ] && [ -e "$RUN/jigpeer" ] && break; sleep 0.25; done
}

# The jig stand-in on the far end; its readings come from $JIG_SIM_FILE (read per command).
export JIG_SIM_FILE=${JIG_SIM_FILE:-$RUN/jig.ini}
export JIG_SIM_TRANSCRIPT=${JIG_SIM_TRANSCRIPT:-$RUN/jig.log}
start_jig() {
  [ -f "$JIG_SIM_FILE" ] || printf 'firmware=V1.0.3\nbattery=3.9\ntemp=25.0,26.0\ntranscript=%s\n' "$JIG_SIM_TRANSCRIPT" > "$JIG_SIM_FILE"
  dotnet build "$ROOT/stubs/JigStandIn" -v q -nologo >/dev/null
  pkill -f JigStandIn.exe 2>/dev/null || true
  mono "$ROOT/stubs/JigStandIn/bin/Debug/net48/JigStandIn.exe" "$RUN/jigpeer" "$JIG_SIM_FILE" >"$RUN/jig.out" 2>&1 &
  sleep 1
}

start_all() {
  start_databases
  start_display
  start_serial_line
  start_jig
}
