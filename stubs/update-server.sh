#!/usr/bin/env bash
# Stand-in for the editor's update server, which is not to be had here. Serves on 127.0.0.1:PORT
# the version file current.txt ("VERSION;http://127.0.0.1:PORT/HandlingEditor.exe") and that build,
# a copy of the built editor (dotnet build src first).
# Point the user settings UpdateURL at http://127.0.0.1:PORT/current.txt and PingHost at 127.0.0.1.
# Usage: bash stubs/update-server.sh [PORT] [VERSION]   (defaults 8765 and 9.9.9.9)
set -euo pipefail
port=${1:-8765}
version=${2:-9.9.9.9}
here=$(cd "$(dirname "$0")" && pwd)
folder=$(mktemp -d)
cp "$here/../src/bin/Debug/net48/HandlingEditor.exe" "$folder/HandlingEditor.exe"
printf '%s;http://127.0.0.1:%s/HandlingEditor.exe' "$version" "$port" > "$folder/current.txt"
cd "$folder"
exec python3 -m http.server --bind 127.0.0.1 "$port"
