# Sourced by start.sh and run-tests.sh: brings up the stand-ins of stubs/ and a display.
here=$(cd "$(dirname "${BASH_SOURCE[0]}")" && pwd)
export ALSA_CONFIG_PATH=/usr/share/alsa/alsa.conf:$here/null-sound.conf
export MONO_IOMAP=all
if [ -z "${DISPLAY:-}" ]; then
    export DISPLAY=:99
    if ! xdpyinfo -display :99 >/dev/null 2>&1; then
        Xvfb :99 -screen 0 1280x1024x24 >/dev/null 2>&1 &
        sleep 2
    fi
fi
# The SQL Server stand-in: the four server names point at this machine, and the server runs in the
# background unless it is up already.
if ! grep -q "sqlserver.example" /etc/hosts; then
    echo "127.0.0.1 sqlserver.example scores-db.example dbserver.example sql.example" >> /etc/hosts
fi
if ! (exec 3<>/dev/tcp/127.0.0.1/1433) 2>/dev/null; then
    mono "$here/SqlServer/bin/Debug/net48/SqlServer.exe" >/dev/null 2>&1 &
    for _ in $(seq 50); do (exec 3<>/dev/tcp/127.0.0.1/1433) 2>/dev/null && break; sleep 0.2; done
fi
