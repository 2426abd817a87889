#!/bin/sh
# Starts one program of the suite from its build folder, e.g. ./start.sh 004_PeldeLix
set -e
here=$(cd "$(dirname "$0")" && pwd)
. "$here/stubs/env.sh"
cd "$here/$1/src/bin/Debug/net48"
program=$(ls *.exe)
if [ -n "$DISPLAY" ]; then exec mono "$program"; else exec xvfb-run -a mono "$program"; fi
