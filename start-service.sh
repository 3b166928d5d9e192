#!/usr/bin/env bash
# Starts the RecipeHolder WCF service (RecipeHolderService.exe under Mono) in the background and
# waits until it answers on http://localhost:8733/RecipeHolderService/UserServices/.
# Needs the SQL Server stand-in (stubs/start-sql-standin.sh) and the installed database.
set -eu
cd "$(dirname "$0")"
export MONO_IOMAP=all
# made-up credentials for the Integrated Security token that the SQL Server stand-in accepts
export NTLM_USER_FILE="$PWD/stubs/ntlm-user.txt"
url=http://localhost:8733/RecipeHolderService/UserServices/
if ! curl -s -o /dev/null "$url"; then
  [ -f RecipeHolderService/bin/Debug/RecipeHolderService.exe ] || dotnet build RecipeHolderService -nologo -v q
  nohup mono RecipeHolderService/bin/Debug/RecipeHolderService.exe > /tmp/recipeholder-service.log 2>&1 &
  for i in $(seq 1 60); do curl -s -o /dev/null "$url" && break; sleep 1; done
fi
curl -s -o /dev/null "$url" || { cat /tmp/recipeholder-service.log; exit 1; }
echo "service up at $url"
