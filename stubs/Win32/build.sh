#!/bin/bash
# Builds the Windows DLL stand-ins (kernel32, user32, MASDataExchange) into OUTDIR, where the
# <dllmap> entries of the program's .exe.config find them.
set -e
out="${1:?usage: build.sh OUTDIR}"
src="$(cd "$(dirname "$0")" && pwd)"
mkdir -p "$out"
for lib in kernel32 user32 MASDataExchange; do
    gcc -shared -fPIC -O2 -Wall -Wno-format-truncation -o "$out/lib$lib.so" "$src/$lib.c"
done
