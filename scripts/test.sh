#!/usr/bin/env bash
# Builds the program and its tests, starts the services they use and runs the tests under Xvfb,
# with a window manager so that the program's windows can be active.
set -e
cd "$(dirname "$0")/.."
dotnet build -nologo -v q tests/Machines.Tests.vbproj
bash scripts/services.sh
runner=${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe
cd tests/bin/Debug/net48
set +e
# LC_ALL=C: the default code page is then not UTF-8, as on the Windows machines the program targets.
LC_ALL=C xvfb-run -a bash -c "matchbox-window-manager -use_titlebar no >/dev/null 2>&1 & sleep 1; MONO_IOMAP=all mono '$runner' Machines.Tests.exe -noshadow" | tee ../../../../.run/tests.log
status=${PIPESTATUS[0]}
sed -n 's/.*Total: \([0-9]*\), Errors: \([0-9]*\), Failed: \([0-9]*\), Skipped: \([0-9]*\).*/echo "$((\1-\2-\3-\4)) passed, $((\2+\3)) failed, \4 skipped"/p' ../../../../.run/tests.log | bash
exit $status
