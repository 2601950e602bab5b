#!/bin/sh
# Stand-in for PasteCopy's update server: serves the update information at the default
# UpdateUrl, http://localhost:8000/update.txt, with python3's http.server. The first line is the
# newest version, the second the additional languages ("name;tag," each).
# Usage: stubs/update-server.sh [version] [languages]
dir=$(mktemp -d)
printf '%s\n%s\n' "${1:-2.0.0}" "${2:-Deutsch;de,Français;fr,}" > "$dir/update.txt"
exec python3 -m http.server 8000 --bind 127.0.0.1 --directory "$dir"
