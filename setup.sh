# Sourced by start.sh and run-tests.sh: installs Mono, WinForms and Xvfb when missing, builds
# and starts the video-service stand-in on 127.0.0.1:$PORT. PROXY holds its address; the callers set
# http_proxy to it on the mono command lines only, so that every dotnet build restores without it.
set -e
cd "$(dirname "${BASH_SOURCE[0]}")"
ROOT=$(pwd)
if ! command -v mono >/dev/null || ! command -v xvfb-run >/dev/null || [ ! -e /usr/lib/mono/4.5/System.Windows.Forms.dll ]; then
    apt-get update
    DEBIAN_FRONTEND=noninteractive apt-get install -y mono-devel libmono-system-windows-forms4.0-cil xvfb
fi
dotnet build "$ROOT/stubs/VideoService/VideoService.vbproj" -nologo -v q
PORT=${PORT:-8931}
mono "$ROOT/stubs/VideoService/bin/Debug/net48/VideoService.exe" "$PORT" &
SERVICE_PID=$!
trap 'kill $SERVICE_PID 2>/dev/null' EXIT
for i in $(seq 50); do (echo > /dev/tcp/127.0.0.1/$PORT) 2>/dev/null && break; sleep 0.2; done
PROXY=http://127.0.0.1:$PORT
