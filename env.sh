# Sourced by start.sh and tests/run.sh: starts PostgreSQL and an Xvfb display when none is
# running, and sets what the program needs under Mono.
export PGHOST=${PGHOST:-127.0.0.1} PGPORT=${PGPORT:-5432} PGUSER=${PGUSER:-postgres} PGPASSWORD=${PGPASSWORD:-postgres}
export MONO_IOMAP=all
if ! pg_isready -q -h "$PGHOST" -p "$PGPORT"; then
  pg_ctlcluster "$(ls /usr/lib/postgresql | sort -n | tail -1)" main start
  for i in $(seq 30); do pg_isready -q -h "$PGHOST" -p "$PGPORT" && break; sleep 1; done
fi
if ! psql -q -c "select 1" postgres >/dev/null 2>&1; then
  su postgres -c "env -u PGHOST -u PGUSER -u PGPASSWORD psql -q -p $PGPORT -c \"alter user $PGUSER password '$PGPASSWORD'\""
fi
if [ -z "$DISPLAY" ]; then
  # A lock left by an Xvfb that was killed would stop a new one.
  pgrep -f "Xvfb :99" >/dev/null || rm -f /tmp/.X99-lock /tmp/.X11-unix/X99
  Xvfb :99 -screen 0 1280x1024x24 >/dev/null 2>&1 &
  export DISPLAY=:99
  sleep 1
  # A window manager, so that the main window opens maximized as on a desktop.
  if command -v openbox >/dev/null; then openbox >/dev/null 2>&1 & fi
fi
