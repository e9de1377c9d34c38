#!/bin/sh
# Builds the program, its stand-ins (stubs/) and its tests; with "test", then runs the tests
# under Mono on an X display (Xvfb where there is none).
set -e
cd "$(dirname "$0")"
mkdir -p stubs/native/bin
for lib in kernel32 shell32 ptyshim; do
    gcc -shared -fPIC -O2 -Wall -o stubs/native/bin/lib$lib.so stubs/native/$lib.c -ldl
done
dotnet build tests/DRANEFEN.Tests.vbproj -c Release -nologo -v q
# Mono loads a Declare's library from the folder of the assembly that declares it.
cp stubs/native/bin/libkernel32.so stubs/native/bin/libshell32.so src/bin/Release/net48/
cp stubs/native/bin/libkernel32.so stubs/native/bin/libshell32.so tests/bin/Release/net48/
[ "$1" = test ] || exit 0
runner=${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe
cd tests/bin/Release/net48
export LD_PRELOAD="$PWD/../../../../stubs/native/bin/libptyshim.so"
[ -n "$DISPLAY" ] || display='xvfb-run -a -s "-screen 0 1280x1024x24"'
status=0
eval "$display mono \"\$runner\" DRANEFEN.Tests.dll -noshadow" > results.txt 2>&1 || status=$?
cat results.txt
# The closing line in the plain form: N passed, N failed.
sed -n 's/.*Total: \([0-9]*\), Errors: \([0-9]*\), Failed: \([0-9]*\), Skipped: \([0-9]*\).*/echo $((\1 - \2 - \3 - \4)) passed, $((\2 + \3)) failed/p' results.txt | sh
exit $status
