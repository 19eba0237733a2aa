#!/usr/bin/env bash
# Builds IP Finder and its stand-ins and starts the program on the user's display, or with "test"
# runs the tests under Xvfb. Installs Mono and Xvfb from Debian first where they are missing (root).
# The locator stand-in serves on this machine meanwhile: http_proxy sends the program's request for
# the locator page to it, and MONO_BROWSER_ENGINE with MONO_PATH load the browser engine stand-in.
set -euo pipefail
cd "$(dirname "$0")"
dpkg -s mono-devel xvfb xauth >/dev/null 2>&1 ||
  { apt-get update && DEBIAN_FRONTEND=noninteractive apt-get install -y mono-devel xvfb xauth; }
dotnet build stubs/IpLocator
dotnet build stubs/mono-webkit
dotnet build "$([ "${1:-}" = test ] && echo tests || echo src)"
port=8931
mono stubs/IpLocator/bin/Debug/net48/IpLocator.exe $port &
trap "kill $!" EXIT
for i in $(seq 50); do (: </dev/tcp/127.0.0.1/$port) 2>/dev/null && break; sleep 0.2; done
export MONO_BROWSER_ENGINE=webkit MONO_PATH="$PWD/stubs/mono-webkit/bin/Debug/net48" http_proxy="http://127.0.0.1:$port"
if [ "${1:-}" = test ]; then
  xvfb-run -a dotnet test tests --no-build
else
  mono src/bin/Debug/net48/IPFinder.exe
fi
