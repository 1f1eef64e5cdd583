#!/usr/bin/env bash
# Builds the native stand-ins of stubs/native into the folder given (beside the program or the
# test assembly), under the exact names the program's Declare statements load.
set -euo pipefail
here=$(cd "$(dirname "$0")" && pwd)
out=${1:?usage: build.sh OUTPUT_FOLDER}
mkdir -p "$out"
gcc -shared -fPIC -O2 -Wall -o "$out/FTD2XX.DLL" "$here/ftd2xx.c"
gcc -shared -fPIC -O2 -Wall -o "$out/shell32.dll" "$here/shell32.c"
