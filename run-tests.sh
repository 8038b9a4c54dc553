#!/bin/bash
# Builds everything and runs the tests under Xvfb, against the video-service stand-in.
source "$(dirname "$0")/setup.sh"
dotnet build "$ROOT/tests/ProjectYouTube.Tests/ProjectYouTube.Tests.vbproj" -nologo -v q
cd "$ROOT/tests/ProjectYouTube.Tests/bin/Debug/net48"
http_proxy=$PROXY xvfb-run -a mono "${NUGET_PACKAGES:-$HOME/.nuget/packages}"/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe ProjectYouTube.Tests.dll -parallel none
