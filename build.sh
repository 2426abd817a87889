#!/bin/sh
# Builds the suite (the native stand-ins in stubs/ and every part) and runs all tests under Mono and Xvfb.
set -e
here=$(cd "$(dirname "$0")" && pwd)
cd "$here"
mkdir -p stubs/bin
gcc -shared -fPIC -O2 -I/usr/include/mono-2.0 -o stubs/bin/libmono-profiler-shellexec.so stubs/shellexec.c
gcc -shared -fPIC -O2 -o stubs/bin/libuser32x11.so stubs/user32.c -lX11
dotnet build Suite.slnx
. "$here/stubs/env.sh"
runner=$(dotnet nuget locals global-packages --list | sed "s/^global-packages: //")xunit.runner.console/2.9.3/tools/net48/xunit.console.exe
status=0
for tests in */tests/bin/Debug/net48/*.Tests.dll; do
  (cd "$(dirname "$tests")" && xvfb-run -a mono "$runner" "$(basename "$tests")" -parallel none -noshadow) || status=1
done
exit $status
