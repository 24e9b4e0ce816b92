#!/bin/bash
# Builds the program and its tests, then runs the tests under Mono on a virtual display, in the
# it-IT culture the program is written for, with a private configuration folder.
set -o pipefail
cd "$(dirname "$0")"
dotnet build -nologo -v q -clp:ErrorsOnly HYPERCHILL40.Tests.vbproj || exit 1
export LANG=it_IT.UTF-8 MONO_IOMAP=all XDG_CONFIG_HOME="$(mktemp -d)"
cd bin/Debug/net48
xvfb-run -a -s "-screen 0 1280x1024x24" mono ~/.nuget/packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe \
    HYPERCHILL40.Tests.dll -noshadow -parallel none | tee /tmp/hyperchill-tests.log
status=$?
summary=$(grep -E "Total: [0-9]+" /tmp/hyperchill-tests.log | tail -1)
total=$(sed -E 's/.*Total: ([0-9]+).*/\1/' <<<"$summary")
failed=$(sed -E 's/.*Failed: ([0-9]+).*/\1/' <<<"$summary")
errors=$(sed -E 's/.*Errors: ([0-9]+).*/\1/' <<<"$summary")
echo "$(( ${total:-0} - ${failed:-0} )) passed, $(( ${failed:-0} + ${errors:-0} )) failed"
[ -n "$summary" ] && [ "$status" -eq 0 ] && [ "${failed:-1}" -eq 0 ]
