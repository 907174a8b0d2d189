# Source this file: it starts the stand-ins that the program needs and exports their settings.
# - The database: a private PostgreSQL server (data in stubs/var, a socket only) reached through
#   psqlODBC under the Firebird driver's name (odbcinst.ini). db.sh makes the program's database.
# - The receipt printer: CUPS with a cups-pdf queue named "tickets"; each job it prints lands as a
#   PDF in stubs/var/tickets.
# - A display: Xvfb :99 where DISPLAY is not set.
# Needs root, for the postgres account and for cupsd.
stubs=$(cd "$(dirname "${BASH_SOURCE[0]}")" && pwd)
export ODBCSYSINI=$stubs PGHOST=$stubs/var/run PGUSER=postgres

pgbin=$(ls -d /usr/lib/postgresql/*/bin | sort -V | tail -n 1)
if [ ! -s "$stubs/var/pg/PG_VERSION" ]; then
    mkdir -p "$stubs/var/pg" "$PGHOST"
    chown postgres "$stubs/var/pg" "$PGHOST"
    runuser -u postgres -- "$pgbin/initdb" -D "$stubs/var/pg" -A trust -U postgres >/dev/null
fi
if ! runuser -u postgres -- "$pgbin/pg_ctl" -D "$stubs/var/pg" status >/dev/null 2>&1; then
    # The forms write and compare dates as MM/dd/yyyy.
    runuser -u postgres -- "$pgbin/pg_ctl" -D "$stubs/var/pg" -l "$PGHOST/postgres.log" -w start \
        -o "-c listen_addresses='' -c unix_socket_directories='$PGHOST' -c datestyle='ISO, MDY'" >/dev/null
fi

cups_listo() { lpstat -r 2>/dev/null | grep -qx "scheduler is running"; }
if ! cups_listo; then
    cupsd
    for i in $(seq 50); do cups_listo && break; sleep 0.2; done
fi
mkdir -p "$stubs/var/tickets"
printf 'Out %s\nLabel 2\n' "$stubs/var/tickets" > /etc/cups/cups-pdf-tickets.conf
lpadmin -p tickets -v cups-pdf:/tickets -m lsb/usr/cups-pdf/CUPS-PDF_noopt.ppd -E 2>/dev/null

if [ -z "${DISPLAY:-}" ]; then
    # Only where no live Xvfb holds :99's lock: a second server started on a display that has one
    # fails, and the program's connections to the first were seen to be reset now and then
    # afterwards. A lock and socket that a stopped server left behind are removed first.
    lock=$(cat /tmp/.X99-lock 2>/dev/null || true)
    if ! grep -qs '^[0-9]* (Xvfb) [^ZX]' "/proc/${lock// /}/stat"; then
        rm -f /tmp/.X99-lock /tmp/.X11-unix/X99
        Xvfb :99 -screen 0 1280x1024x24 >/dev/null 2>&1 &
    fi
    export DISPLAY=:99
    for i in $(seq 50); do [ -e /tmp/.X11-unix/X99 ] && break; sleep 0.2; done
fi
