# Sourced by start.sh and test.sh: the environment the program runs in under Mono, and a display
# (Xvfb) where there is none.
export MONO_IOMAP=all LANG=pt_BR.UTF-8
if [ -z "${DISPLAY:-}" ]; then
    export DISPLAY=:99
    if ! [ -e /tmp/.X11-unix/X99 ]; then
        Xvfb :99 -screen 0 1280x1024x24 >/dev/null 2>&1 &
        for _ in $(seq 20); do [ -e /tmp/.X11-unix/X99 ] && break; sleep 0.5; done
    fi
fi
export DOTNET_CLI_UI_LANGUAGE=en
