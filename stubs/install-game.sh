#!/usr/bin/env bash
# Stand-in for the game's installer: these machines have no game. It leaves what the installer
# would: the game folder with one folder per installed language, and the key
# HKLM\SOFTWARE\Sims\The Sims 3 with Locale and Install Dir, in Mono's registry store.
# Usage: MONO_REGISTRY_PATH=DIR stubs/install-game.sh FOLDER CURRENT-CODE INSTALLED-CODE...
set -eu
: "${MONO_REGISTRY_PATH:?set MONO_REGISTRY_PATH to the registry store folder}"
folder=$(mkdir -p "$1" && cd "$1" && pwd)
locale=$2
shift 2
for code in "$@"; do mkdir -p "$folder/Game/Bin/bin/$code"; done
key="$MONO_REGISTRY_PATH/LocalMachine/software/sims/the sims 3"
mkdir -p "$key"
cat > "$key/values.xml" <<XML
<values><value name="Locale" type="string">$locale</value><value name="Install Dir" type="string">$folder</value></values>
XML
