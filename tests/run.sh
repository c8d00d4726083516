#!/bin/sh
# Builds GalleZo with its tests and runs them under Mono on a virtual display, with a registry and
# settings folder of their own. Needs the download stand-in running (stubs/downloads/serve.sh &).
set -e
cd "$(dirname "$0")"
dotnet build GalleZo.Tests.vbproj
scratch=$(mktemp -d)
export LANG=de_DE.UTF-8 MONO_IOMAP=all MONO_REGISTRY_PATH="$scratch/registry" XDG_DATA_HOME="$scratch/data"
cd bin/Debug/net48
xvfb-run -a mono "${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe" GalleZo.Tests.dll -noappdomain
