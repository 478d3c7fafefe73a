#!/usr/bin/env bash
# Builds the program and its tests, makes the sample database anew and runs the tests under Xvfb.
# Needs PostgreSQL running (see README). Prints "N passed, N failed" at the end.
set -uo pipefail
cd "$(dirname "$0")"
db/setup.sh --reset || exit 1
dotnet build tests -c Release -nologo -v q || exit 1
runner=$(dotnet nuget locals global-packages -l | sed "s/^global-packages: //")nunit.consolerunner/3.16.3/tools/nunit3-console.exe
out=tests/bin/Release/net48
# a display of its own, used once it accepts connections
n=$((100 + $$ % 400)); while [ -e /tmp/.X$n-lock ]; do n=$((n + 1)); done
Xvfb :$n -screen 0 1280x1024x24 -nolisten tcp -noreset >/dev/null 2>&1 & xpid=$!
trap 'kill $xpid 2>/dev/null' EXIT
for _ in $(seq 100); do [ -S /tmp/.X11-unix/X$n ] && break; sleep 0.1; done
DISPLAY=:$n LANG=ja_JP.UTF-8 MONO_IOMAP=all timeout 900 \
  mono "$runner" "$out/H2803KC.Tests.dll" --noresult --inprocess "$@" | tee /tmp/h2803kc-tests.log
rc=${PIPESTATUS[0]}
summary=$(grep -m1 "Test Count:" /tmp/h2803kc-tests.log)
passed=$(sed -E 's/.*Passed: ([0-9]+).*/\1/' <<<"$summary")
failed=$(sed -E 's/.*Failed: ([0-9]+).*/\1/' <<<"$summary")
echo "${passed:-0} passed, ${failed:-0} failed"
[ "$rc" = 0 ] && [ -n "$summary" ] && [ "${failed:-1}" = 0 ]
