# Sourced by start.sh and test.sh: the environment the program runs in under Mono, and a display
# (Xvfb) where there is none.
export MONO_IOMAP=all LANG=pt_BR.UTF-8 DOTNET_CLI_UI_LANGUAGE=en
if [ -z "${DISPLAY:-}" ]; then
    export DISPLAY=:99
    # Exits at once where a server already runs on :99; replaces one that was killed.
    (Xvfb :99 -screen 0 1280x1024x24 >/dev/null 2>&1 &)
    sleep 2
fi
