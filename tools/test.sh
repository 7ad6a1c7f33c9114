#!/bin/bash
# Installs what is missing (Mono, Xvfb, PostgreSQL), starts PostgreSQL with a new test database,
# builds the program and its tests and runs them under Xvfb; closes with "N passed, N failed".
set -e
cd "$(dirname "$0")/.."
[ "$(id -u)" = 0 ] || sudo=sudo
if ! command -v mono >/dev/null || ! command -v xvfb-run >/dev/null || ! ls /usr/lib/postgresql/*/bin/initdb >/dev/null 2>&1; then
    $sudo apt-get update
    DEBIAN_FRONTEND=noninteractive $sudo apt-get install -y mono-complete xvfb postgresql
fi
bash tools/datenbank.sh zeitabrechnung_test neu
dotnet build tests/Zeitabrechnung.Tests
log=$(mktemp)
# Mono keeps My.Settings in user.config under XDG_DATA_HOME: the tests start from the defaults.
XDG_DATA_HOME=$(mktemp -d) timeout -k 30 1200 xvfb-run -a dotnet test --no-build tests/Zeitabrechnung.Tests 2>&1 | tee "$log" || true
summe=$(grep -Eo "Failed: +[0-9]+, Passed: +[0-9]+" "$log" | tail -1)
failed=$(echo "$summe" | grep -Eo "Failed: +[0-9]+" | grep -Eo "[0-9]+")
passed=$(echo "$summe" | grep -Eo "Passed: +[0-9]+" | grep -Eo "[0-9]+")
echo "${passed:-0} passed, ${failed:-0} failed"
[ -n "$summe" ] && [ "$failed" = 0 ]
