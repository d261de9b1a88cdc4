#!/bin/sh
# Test stand-in for a help window, copied to Help/index.htm: records its pid and keeps running.
echo $$ > "$0.pid"
exec sleep 60
