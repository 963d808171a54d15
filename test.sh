#!/usr/bin/env bash
# Builds the program and its tests and runs the tests under Mono, with a display from Xvfb.
# On a fresh machine it first installs Debian's mono-complete and xvfb.
set -u
cd "$(dirname "$0")"
dpkg -s mono-complete xvfb xauth >/dev/null 2>&1 || { apt-get update -qq && DEBIAN_FRONTEND=noninteractive apt-get install -y -qq mono-complete xvfb xauth >/dev/null; } || exit 1
dotnet build tests/PasswordManager.Tests -nologo -v q || exit 1
packages=$(dotnet nuget locals global-packages -l | sed 's/^global-packages: //')
export MONO_IOMAP=all
timeout 900 xvfb-run -a mono "$packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe" \
  tests/PasswordManager.Tests/bin/Debug/net48/PasswordManager.Tests.dll -noappdomain | tee /tmp/xunit-summary.txt
status=${PIPESTATUS[0]}
summary=$(grep -o 'Total: [0-9]*, Errors: [0-9]*, Failed: [0-9]*, Skipped: [0-9]*' /tmp/xunit-summary.txt | tail -n 1)
if [ -n "$summary" ]; then
  set -- $(echo "$summary" | tr -dc '0-9 ')
  echo "$(($1 - $2 - $3 - $4)) passed, $(($2 + $3)) failed, $4 skipped"
fi
exit "$status"
