#!/bin/sh
# Stand-in for valtstar.bat: the flasher, the flash files and the board are device-side.
echo "Flash stand-in: original flash files, in $(pwd)"
