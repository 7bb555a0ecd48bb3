#!/usr/bin/env bash
# Builds the dictionary and starts it under Mono, with the stand-ins of stubs/ beside the exe
# (System.Management.dll for WMI, libshell32.so for the Windows shell). Needs a display: under
# none, run it as `xvfb-run -a bash start.sh`.
set -e
cd "$(dirname "$0")"
dotnet build -nologo -v q src/WindowsApplication1.vbproj -o build/app
dotnet build -nologo -v q stubs/System.Management/System.Management.vbproj -o build/stubs
cp build/stubs/System.Management.dll build/app/
gcc -shared -fPIC -o build/app/libshell32.so stubs/shell32/shell32.c
MONO_IOMAP=all exec mono build/app/WindowsApplication1.exe "$@"
