#!/bin/sh
# Builds librdnid.so, the stand-in for RDNIDLib.dll (see rdnidlib.c), beside this script.
set -e
cd "$(dirname "$0")"
gcc -shared -fPIC -O2 -Wall -Wextra -fvisibility=hidden -o librdnid.so rdnidlib.c
