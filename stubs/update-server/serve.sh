#!/usr/bin/env bash
# Stand-in for the program's update server: serves www/, which holds the version file
# VerifWindows/Version.txt, over HTTP on 127.0.0.1 with Python's static file server.
# Usage: serve.sh PORT
exec python3 -m http.server --bind 127.0.0.1 --directory "$(dirname "$0")/www" "$1"
