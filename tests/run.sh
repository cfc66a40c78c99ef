#!/usr/bin/env bash
# Builds src/, stubs/, tests/ and example/, starts a MariaDB private to this run on 127.0.0.1:3310,
# runs the tests under Mono, then stops the database.
set -uo pipefail
cd "$(dirname "$0")/.."
dotnet build tests -c Release -nologo -v q || exit 1
dotnet build example -c Release -nologo -v q || exit 1
data=$(mktemp -d)
scripts/mariadb.sh start "$data/db" 3310 || exit 1
trap 'scripts/mariadb.sh stop "$data/db"; rm -rf "$data"' EXIT
# The runner runs beside the tests, in one app domain, with the tests' config as its own.
packages=$(dotnet nuget locals global-packages -l | sed 's/^global-packages: *//')
out=tests/bin/Release/net48
cp "$packages"/xunit.runner.console/2.9.3/tools/net48/*.{exe,dll} "$out"/
cp "$out"/BBDDTaltatecSocios.Tests.dll.config "$out"/xunit.console.exe.config
mono "$out"/xunit.console.exe "$out"/BBDDTaltatecSocios.Tests.dll -noappdomain
