#!/usr/bin/env bash
# Mouse Clicker under Mono on Debian (see README.md).
#   bash run.sh test    installs what is missing, builds, runs the tests; the last line is "N passed, N failed"
#   bash run.sh start   installs what is missing, builds and starts the program
set -uo pipefail
cd "$(dirname "$0")"
sudo=$([ "$(id -u)" = 0 ] || echo sudo)

missing=()
for package in mono-complete xvfb xauth openbox gcc libx11-dev libxtst-dev; do
  dpkg -s "$package" >/dev/null 2>&1 || missing+=("$package")
done
if [ ${#missing[@]} -gt 0 ]; then
  $sudo apt-get update -qq && DEBIAN_FRONTEND=noninteractive $sudo apt-get install -y -qq "${missing[@]}" >/dev/null || exit 1
fi
# Mono's registry lacks the Run key that every Windows has; "Start when Windows Starts" writes there.
$sudo mkdir -p /etc/mono/registry/LocalMachine/software/microsoft/windows/currentversion/run

# Builds a project and puts the user32 stand-in beside its output.
build() {
  dotnet build -v q -nologo "$1" >/tmp/mouse-clicker-build.log 2>&1 || { cat /tmp/mouse-clicker-build.log; exit 1; }
  gcc -shared -fPIC -o "$2/libuser32.so" stubs/user32.c -lX11 -lXtst || exit 1
}
# Runs a command on a new Xvfb display with a window manager, which gives the windows focus.
on_xvfb() {
  xvfb-run -a -s "-screen 0 1024x768x24" bash -c 'openbox >/dev/null 2>&1 & sleep 1; "$@"' _ "$@"
}

case "${1:-}" in
  test)
    out=tests/bin/Debug/net48
    build tests/Tests.vbproj "$out"
    runner=${NUGET_PACKAGES:-$HOME/.nuget/packages}/nunit.consolerunner/3.16.3/tools/nunit3-console.exe
    on_xvfb mono "$runner" "$out/Tests.dll" --noresult | tee /tmp/mouse-clicker-tests.log
    status=${PIPESTATUS[0]}
    sed -n 's/.*Test Count: [0-9]*, Passed: \([0-9]*\), Failed: \([0-9]*\).*/\1 passed, \2 failed/p' /tmp/mouse-clicker-tests.log
    exit "$status" ;;
  start)
    out=src/bin/Debug/net48
    build src/MouseClicker.vbproj "$out"
    # The program keeps ClientConfig.cfg in its working folder: here, beside Mouse-Clicker.exe.
    cd "$out"
    if [ -n "${DISPLAY:-}" ]; then mono Mouse-Clicker.exe; else on_xvfb mono Mouse-Clicker.exe; fi ;;
  *)
    echo "usage: bash run.sh test|start" >&2; exit 2 ;;
esac
