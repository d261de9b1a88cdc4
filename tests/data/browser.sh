#!/bin/sh
# Test stand-in for the browser named in MONO_HELP_VIEWER: records the URL it is handed.
printf '%s\n' "$1" > "$0.url"
