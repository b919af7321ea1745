#!/usr/bin/env bash
# The developer's one command.
#   bash run.sh test    set up, build, run the tests (exits with their status)
#   bash run.sh start   set up, build, start the program (closing its window ends it)
# Set up = install missing Debian packages, start Xvfb when there is no DISPLAY, start MariaDB,
# load db/ACT2012Demo.sql, build and start the SqlServer stand-in (stubs/SqlServer).
set -euo pipefail
cd "$(dirname "$0")"

mode="${1:-}"
case "$mode" in
  test|start) ;;
  *) echo "usage: bash run.sh test|start" >&2; exit 2 ;;
esac

logs="${TMPDIR:-/tmp}/actwinforms"
mkdir -p "$logs"
port="${ACT7_PORT:-1433}"
started_pids=()
stand_in_pid=

cleanup() {
  local pid
  for pid in "${started_pids[@]}"; do
    kill "$pid" 2>/dev/null || true
  done
  for pid in "${started_pids[@]}"; do
    wait "$pid" 2>/dev/null || true
  done
  if [ -n "$stand_in_pid" ]; then rm -f "$logs/sqlserver.pid"; fi
}
trap cleanup EXIT
trap 'exit 130' INT TERM

# Runs a command in the background with its output in $logs/$1.log; the pid is in $bg_pid.
background() {
  local name="$1"; shift
  nohup "$@" >"$logs/$name.log" 2>&1 </dev/null &
  bg_pid=$!
}

# Waits up to $2 seconds for the check "$3..." to succeed while the process last started in the
# background lives; fails with the log of $1 otherwise.
wait_for() {
  local name="$1" seconds="$2"; shift 2
  local i
  for ((i = 0; i < seconds * 2; i++)); do
    if "$@" >/dev/null 2>&1; then return 0; fi
    kill -0 "$bg_pid" 2>/dev/null || break
    sleep 0.5
  done
  echo "run.sh: $name did not come up; its log ($logs/$name.log):" >&2
  tail -n 30 "$logs/$name.log" >&2 || true
  exit 1
}

tcp_open() { (exec 3<>"/dev/tcp/127.0.0.1/$1") 2>/dev/null; }

# --- Debian packages -------------------------------------------------------------------------
packages=(mono-complete libgdiplus xvfb mariadb-server mariadb-client)
missing=()
for p in "${packages[@]}"; do
  dpkg-query -W -f='${Status}' "$p" 2>/dev/null | grep -q 'install ok installed' || missing+=("$p")
done
if ((${#missing[@]})); then
  echo "run.sh: installing ${missing[*]}"
  export DEBIAN_FRONTEND=noninteractive
  apt-get update -q
  apt-get install -y -q "${missing[@]}"
fi

# --- Display ----------------------------------------------------------------------------------
if [ -z "${DISPLAY:-}" ]; then
  n=99
  while [ -e "/tmp/.X$n-lock" ] || [ -e "/tmp/.X11-unix/X$n" ]; do n=$((n + 1)); done
  background xvfb Xvfb ":$n" -screen 0 1280x1024x24 -nolisten tcp
  started_pids+=("$bg_pid")
  wait_for xvfb 30 test -S "/tmp/.X11-unix/X$n"
  export DISPLAY=":$n"
  echo "run.sh: no DISPLAY given; using Xvfb on $DISPLAY"
fi

# --- MariaDB ----------------------------------------------------------------------------------
if ! mariadb-admin ping >/dev/null 2>&1; then
  if [ ! -d /var/lib/mysql/mysql ]; then
    mariadb-install-db --user=mysql --datadir=/var/lib/mysql >"$logs/mariadb-install.log" 2>&1
  fi
  mkdir -p /run/mysqld
  chown mysql:mysql /run/mysqld
  background mariadb mariadbd --user=mysql --bind-address=127.0.0.1 --port=3306
  wait_for mariadb 60 mariadb-admin ping
fi
mariadb < db/ACT2012Demo.sql

# --- SqlServer stand-in -----------------------------------------------------------------------
dotnet build stubs/SqlServer -c Release -nologo -v q
# A stand-in left from an earlier run is stopped, so that the fresh build is the one that runs.
stop_stand_in() {
  if tr '\0' ' ' <"/proc/$1/cmdline" 2>/dev/null | grep -q 'SqlServer.dll'; then
    kill "$1" 2>/dev/null || true
    for ((i = 0; i < 20; i++)); do kill -0 "$1" 2>/dev/null || break; sleep 0.5; done
  fi
}
[ -f "$logs/sqlserver.pid" ] && stop_stand_in "$(cat "$logs/sqlserver.pid")"
if tcp_open "$port" && command -v ss >/dev/null; then
  for old in $(ss -ltnpH "sport = :$port" | grep -o 'pid=[0-9]*' | cut -d= -f2); do stop_stand_in "$old"; done
fi
if tcp_open "$port"; then
  echo "run.sh: TCP 127.0.0.1:$port is taken by another program; stop it first" >&2
  exit 1
fi
background sqlserver dotnet stubs/SqlServer/bin/Release/net10.0/SqlServer.dll
started_pids+=("$bg_pid")
stand_in_pid="$bg_pid"
echo "$stand_in_pid" >"$logs/sqlserver.pid"
wait_for sqlserver 60 tcp_open "$port"

# --- The program ------------------------------------------------------------------------------
dotnet build src/ACTWinForms.vbproj -nologo -v q

if [ "$mode" = start ]; then
  status=0
  mono src/bin/Debug/net48/ACTWinForms.exe || status=$?
  exit "$status"
fi

status=0
dotnet test tests/ACTWinForms.Tests 2>&1 | tee "$logs/test.log" || status=$?
# One closing line of counts, summed over the test assemblies of the run.
awk '/(Passed|Failed)! +- +Failed:/ {
       for (i = 1; i <= NF; i++) {
         if ($i == "Failed:") f += $(i + 1); if ($i == "Passed:") p += $(i + 1); if ($i == "Skipped:") s += $(i + 1)
       }
       seen = 1
     }
     END { if (seen) printf "%d passed, %d failed, %d skipped\n", p, f, s }' "$logs/test.log"
exit "$status"
