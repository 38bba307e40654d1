#!/usr/bin/env bash
# Does the debugger's part on an image file through the stand-in host: PictureVisualizer shows it;
# with "funny" after the file, FunnyVisualizer starts sol (Debian's aisleriot, in /usr/games).
# Usage: bash 002_DorrezoVisualizer/run.sh IMAGE-FILE [funny]
set -e
image="$(realpath "$1")"
shift
cd "$(dirname "$0")/.."
bin=002_DorrezoVisualizer/example/bin/Debug/net48
[ -e "$bin/DorrezoVisualizerExample.exe" ] || dotnet build SmartEstate.sln -nologo -v q
PATH="$PATH:/usr/games" mono "$bin/DorrezoVisualizerExample.exe" "$image" "$@"
