#!/bin/sh
# Builds and starts Simple Key with the stand-ins of stubs/: the Windows tools on PATH, the program's
# site behind http_proxy, and a copy of the made-up registry (so that the checkout stays clean).
set -e
cd "$(dirname "$0")"
dotnet build -nologo -v q src/SimpleKey.vbproj
registry=$(mktemp -d)
cp -r stubs/registry/. "$registry"
port=${SITE_PORT:-8765}
python3 stubs/site.py stubs/site "$port" &
site=$!
trap 'kill $site' EXIT
PATH="$PWD/stubs:$PATH" http_proxy="http://127.0.0.1:$port" MONO_REGISTRY_PATH="$registry" \
    mono src/bin/Debug/net48/SimpleKey.exe
