#!/usr/bin/env bash
# Stand-in for the game's installation folder, which is not to be had here. Makes FOLDER laid out
# as the editor expects it: common/data/handling.dat (a copy of the editor's own handling file)
# and pc/data/filelist.pak of the original size, 13648076 bytes (sparse, all zeros).
# Usage: bash stubs/make-gamefolder.sh FOLDER   (then choose FOLDER as the game folder in Optionen)
set -euo pipefail
folder=${1:?usage: make-gamefolder.sh FOLDER}
here=$(cd "$(dirname "$0")" && pwd)
mkdir -p "$folder/common/data" "$folder/pc/data"
cp "$here/../src/data/handling.dat" "$folder/common/data/handling.dat"
truncate -s 13648076 "$folder/pc/data/filelist.pak"
