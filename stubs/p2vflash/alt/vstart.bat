#!/bin/sh
# Stand-in for vstart.bat: the flasher, the flash files and the board are device-side.
echo "Flash stand-in: alternate flash files, in $(pwd)"
