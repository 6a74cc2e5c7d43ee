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
