#!/bin/sh
# Stand-in for the client patch server, a game's server that can't be had here: it serves the
# small placeholder zips under stubs/AGClientPatch/ with Python's own http.server, on 127.0.0.1.
# Usage: stubs/start.sh [port]   (port 8000 when none is given)
cd "$(dirname "$0")" && exec python3 -m http.server --bind 127.0.0.1 "${1:-8000}"
