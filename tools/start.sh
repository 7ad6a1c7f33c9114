#!/bin/bash
# Starts PostgreSQL with the database zeitabrechnung, builds the program and starts it under Mono.
set -e
cd "$(dirname "$0")/.."
bash tools/datenbank.sh
dotnet build src
mono src/bin/Debug/net48/Zeitabrechnung.exe
