#!/bin/bash
# Builds the M-FlashAPI.dll stand-in into the given output folder (default: out/), under a name
# Mono probes for 021's DllImport("M-FlashAPI.dll").
set -e
cd "$(dirname "$0")"
DIR="${1:-../../out}"
mkdir -p "$DIR"
gcc -shared -fPIC -O2 -o "$DIR/libM-FlashAPI.dll.so" mflashapi.c -ldl -lpthread
