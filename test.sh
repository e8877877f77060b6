#!/usr/bin/env bash
# Installs what is missing (apt-get here, NuGet through dotnet), builds, starts the site and runs the tests.
set -euo pipefail
cd "$(dirname "$0")"
if ! dpkg -s mono-complete mono-fastcgi-server4 nginx-light postgresql curl >/dev/null 2>&1; then
    apt-get update
    DEBIAN_FRONTEND=noninteractive apt-get install -y mono-complete mono-fastcgi-server4 nginx-light postgresql curl
fi
# Mono's FastCGI server dies when bin/ changes under it, so it is stopped before the build.
if pkill -f fastcgi-mono-server4; then sleep 2; fi
dotnet build src
./start.sh
dotnet test tests
