#!/bin/bash
# Builds the Windows API stand-in into the given output folders.
set -e
cd "$(dirname "$0")"
for dir in "$@"; do
  mkdir -p "$dir"
  gcc -shared -fPIC -O2 -o "$dir/libuser32.so" winapi.c
  cp "$dir/libuser32.so" "$dir/libkernel32.so"
done
