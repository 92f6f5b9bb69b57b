#!/usr/bin/env bash
# Builds the program, its tests and the quote site stand-in, then runs the tests under Xvfb, with
# openbox to minimize windows and the stand-in answering for the quote site on port 8765.
set -u
cd "$(dirname "$0")/.." || exit 2
dotnet build tests -nologo -v q && dotnet build stubs/QuoteSite -nologo -v q || exit 1
# The tests save their settings in a folder of their own.
export XDG_DATA_HOME="$(mktemp -d)"
mono stubs/QuoteSite/bin/Debug/net48/QuoteSite.exe 8765 &
site=$!
for _ in $(seq 50); do (exec 3<>/dev/tcp/127.0.0.1/8765) 2>/dev/null && break; sleep 0.2; done
cd tests/bin/Debug/net48 &&
  http_proxy=http://127.0.0.1:8765 xvfb-run -a bash -c 'openbox & sleep 1; mono "$@"' openbox \
    "${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe" HaveABreak.Tests.dll -parallel none
rc=$?
kill "$site"
rm -rf "$XDG_DATA_HOME"
exit $rc
