#!/usr/bin/env bash
# Builds the program and its tests, then runs the tests under Mono on a virtual X display, with a
# registry of their own. Ends with the line "N passed, N failed".
set -euo pipefail
cd "$(dirname "$0")"
dotnet build DALVOLIX.Tests.vbproj -nologo -v q
# Mono finds a managed program such as the regedit stand-in only in the working folder.
dotnet build ../stubs/regedit/regedit.vbproj -nologo -v q -o bin/Debug/net48
cd bin/Debug/net48
runner=$(ls -d "${NUGET_PACKAGES:-$HOME/.nuget/packages}"/xunit.runner.console/2.9.3/tools/net472)/xunit.console.exe
export MONO_IOMAP=all
status=0
# Mono keeps its registry under $HOME/.mono/registry, so the tests get a new empty home.
xvfb-run -a -s "-screen 0 1280x1024x24" env HOME="$(mktemp -d)" mono "$runner" DALVOLIX.Tests.dll -parallel none -noshadow | tee test.log || status=$?
grep -o "Total: [0-9]*, Errors: [0-9]*, Failed: [0-9]*" test.log | awk -F'[:,] *' '{print $2-$6 " passed, " $4+$6 " failed"}'
rm -f test.log
exit $status
