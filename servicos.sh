# Sourced by ./start and tests/run: builds the program and starts what it needs on this machine.
set -eu
cd "$(dirname "${BASH_SOURCE[0]}")"
export MONO_IOMAP=all
if [ -z "${DISPLAY:-}" ]; then
    export DISPLAY=:97
    pgrep -f "Xvfb $DISPLAY" >/dev/null || { Xvfb $DISPLAY -screen 0 1280x1024x24 >/dev/null 2>&1 & sleep 1; }
fi
