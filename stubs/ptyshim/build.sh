#!/bin/bash
# Builds the pty shim, ptyshim.so beside this script, from ptyshim.c (see there).
cd "$(dirname "$0")" && gcc -shared -fPIC -o ptyshim.so ptyshim.c -ldl
