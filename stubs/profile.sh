#!/usr/bin/env bash
# STAND-IN for the Windows profile folder and the network share of the PC with the game.
# Usage: stubs/profile.sh DIR [NETUSER]
# Lays the sample savegames of stubs/savegames in DIR under the names that liveSync builds.
# Mono without MONO_IOMAP takes a Windows path such as C:\Users\bob\Documents\... as one file
# name, relative to the working folder. XmlDocument.Load opens such a name only when it starts
# with a drive (a name with a / in it is read as a URI, whose backslashes become slashes), so the
# share is laid as the other PC's disk mapped to drive Z:. Run the program in DIR; then
#   - the local profile is named
#     C:\Users\<login>\Documents\My Games\FarmingSimulator2015\savegameN\careersavegame.xml
#   - the share, reached with ipadr set to Z:\ and unet to NETUSER (default farmer), is named
#     Z:\Users\<NETUSER>\Documents\My Games\FarmingSimulator2015\savegameN\vehicles.xml
set -e
dir=${1:?usage: stubs/profile.sh DIR [NETUSER]}
netuser=${2:-farmer}
src=$(cd "$(dirname "$0")/savegames" && pwd)
mkdir -p "$dir"
for slot in "$src"/savegame*; do
    name=$(basename "$slot")
    for file in careersavegame.xml vehicles.xml; do
        cp "$slot/$file" "$dir/C:\\Users\\$(id -un)\\Documents\\My Games\\FarmingSimulator2015\\$name\\$file"
        cp "$slot/$file" "$dir/Z:\\Users\\$netuser\\Documents\\My Games\\FarmingSimulator2015\\$name\\$file"
    done
done
echo "run the program in $dir; for the share set ipadr to Z:\\ and unet to $netuser"
