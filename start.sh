#!/bin/bash
# Builds and starts the program against the video-service stand-in (stopped when the program exits).
source "$(dirname "$0")/setup.sh"
dotnet build "$ROOT/src/ProjectYouTube.vbproj" -nologo -v q
cd "$ROOT/src/bin/Debug/net48"
if [ -n "$DISPLAY" ]; then http_proxy=$PROXY mono ProjectYouTube.exe; else http_proxy=$PROXY xvfb-run -a mono ProjectYouTube.exe; fi
