#!/bin/bash
# Starts MIRENIX here: copies the shipped data tree (src/GARVIRO_NET) to $MIRENIX_DATA (default
# ~/GARVIRO_NET) when that folder is absent, points the DataFolder setting at its absolute path
# and runs the program under Mono from the folder of the Explorer stand-in.
set -e
ROOT="$(cd "$(dirname "$0")" && pwd)"
DATA="${MIRENIX_DATA:-$HOME/GARVIRO_NET}"
[ -d "$DATA" ] || cp -r "$ROOT/src/GARVIRO_NET" "$DATA"
DATA="$(cd "$DATA" && pwd)"
dotnet build "$ROOT/src/MIRENIX.vbproj" -nologo -v q
dotnet build "$ROOT/stubs/explorer/explorer.vbproj" -nologo -v q
BIN="$ROOT/src/bin/Debug/net48"
sed -i "s|<value>.*</value>|<value>$DATA</value>|" "$BIN/MIRENIX.exe.config"
cd "$ROOT/stubs/explorer/bin/Debug/net48"
XVFB=()
[ -n "$DISPLAY" ] || XVFB=(xvfb-run -a -s "-screen 0 1920x1080x24")
MONO_IOMAP=all exec "${XVFB[@]}" mono "$BIN/MIRENIX.exe"
