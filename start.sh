#!/usr/bin/env bash
# Starts the program with its stand-in: the update-site stand-in (stubs/update-server) on
# loopback answers with stubs/Update.txt and is reached through http_proxy. USERPROFILE, under
# which the password manager keeps its entries, is the home folder when unset.
set -eu
cd "$(dirname "$0")"
dpkg -s mono-complete >/dev/null 2>&1 || { apt-get update -qq && DEBIAN_FRONTEND=noninteractive apt-get install -y -qq mono-complete >/dev/null; }
dotnet build src -nologo -v q
dotnet build stubs/update-server -nologo -v q
port=${UPDATE_PORT:-8790}
mono stubs/update-server/bin/Debug/net48/update-server.exe "$port" stubs/Update.txt &
trap 'kill $!' EXIT
export http_proxy="http://127.0.0.1:$port" MONO_IOMAP=all USERPROFILE="${USERPROFILE:-$HOME}"
mono src/bin/Debug/net48/PasswordManager.exe
