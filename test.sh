#!/bin/bash
# Installs the Debian packages the site needs, starts PostgreSQL and the site, and runs the tests.
set -euo pipefail
cd "$(dirname "$0")"
apt-get update
DEBIAN_FRONTEND=noninteractive apt-get install -y mono-devel mono-fastcgi-server4 nginx postgresql curl
bash start.sh
dotnet test App.sln
