#!/usr/bin/env bash
# bash run.sh test   installs what is missing, builds the program and its tests, and runs the tests
#                    under Mono and Xvfb.
# bash run.sh start  builds the dictionary and starts it (it needs a display: with none, run
#                    `xvfb-run -a bash run.sh start`).
# Beside the exe go the stand-ins of stubs/ (System.Management.dll for WMI, libshell32.so for the
# Windows shell) and a copy of the mono binary named after the program: Mono names another
# process after its binary, so this is what lets logo's check find a second running copy.
set -e
cd "$(dirname "$0")"

build() { # $1 = project, $2 = output folder
  dotnet build -nologo -v q "$1" -o "$2"
  dotnet build -nologo -v q stubs/System.Management/System.Management.vbproj -o build/stubs
  cp build/stubs/System.Management.dll "$2/"
  gcc -shared -fPIC -o "$2/libshell32.so" stubs/shell32/shell32.c
  cp "$(readlink -f "$(command -v mono)")" "$2/WindowsApplication1"
}

export MONO_IOMAP=all LANG=C.UTF-8
case "$1" in
  start)
    build src/WindowsApplication1.vbproj build/app
    exec build/app/WindowsApplication1 build/app/WindowsApplication1.exe
    ;;
  test)
    missing=""
    for package in mono-complete xvfb xauth xdotool fonts-lohit-deva gcc; do
      dpkg -s "$package" >/dev/null 2>&1 || missing="$missing $package"
    done
    if [ -n "$missing" ]; then
      apt-get update -qq
      DEBIAN_FRONTEND=noninteractive apt-get install -y -qq $missing >/dev/null
    fi
    build tests/Tests.vbproj build/tests
    runner="${NUGET_PACKAGES:-$HOME/.nuget/packages}/nunit.consolerunner/3.22.0/tools/nunit3-console.exe"
    xvfb-run -a -s "-screen 0 1280x1024x24" mono "$runner" build/tests/Tests.dll --inprocess --workers=0 \
      --noresult --work=build/tests | tee build/tests/summary.txt
    status=${PIPESTATUS[0]}
    sed -n 's/.*Test Count: [0-9]*, Passed: \([0-9]*\), Failed: \([0-9]*\).*/\1 passed, \2 failed/p' build/tests/summary.txt
    exit $status
    ;;
  *)
    echo "usage: bash run.sh test|start" >&2
    exit 2
    ;;
esac
