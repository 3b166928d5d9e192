#!/usr/bin/env bash
# Builds every part and runs all tests under Mono: installs what it needs, starts the SQL Server
# stand-in (stubs/), installs the database with the project's installer, starts the service, then
# runs the NUnit tests under Xvfb. Exits non-zero when the build or a test fails.
set -euo pipefail
cd "$(dirname "$0")"
export MONO_IOMAP=all
# made-up credentials for the Integrated Security token that the SQL Server stand-in accepts
export NTLM_USER_FILE="$PWD/stubs/ntlm-user.txt"

if ! command -v mono >/dev/null || ! command -v xvfb-run >/dev/null || ! dpkg -s gss-ntlmssp >/dev/null 2>&1 \
   || ! command -v pg_ctlcluster >/dev/null; then
  apt-get update
  DEBIAN_FRONTEND=noninteractive apt-get install -y mono-complete gss-ntlmssp xvfb xauth postgresql
fi

dotnet build RecipeHolder.sln -nologo -v q

bash stubs/start-sql-standin.sh

# A clean database for the tests: uninstall what a former run left, then install.
installutil() { mono /usr/lib/mono/4.5/installutil.exe "$@" 004_InstallLayer/src/bin/Debug/InstallLayer.dll; }
installutil /u >/dev/null 2>&1 || true
installutil

bash start-service.sh

mono ~/.nuget/packages/nunit.consolerunner/3.16.3/tools/nunit3-console.exe \
  RecipeHolder.Tests/bin/Debug/RecipeHolder.Tests.dll --noresult --workers=1 > /tmp/recipeholder-tests.log 2>&1 \
  && status=0 || status=$?
cat /tmp/recipeholder-tests.log
summary=$(grep -m1 "Test Count:" /tmp/recipeholder-tests.log || true)
passed=$(sed -n 's/.*Passed: \([0-9]*\).*/\1/p' <<<"$summary"); failed=$(sed -n 's/.*Failed: \([0-9]*\).*/\1/p' <<<"$summary")
echo "${passed:-0} passed, ${failed:-0} failed"
exit $status
