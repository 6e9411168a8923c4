#!/bin/sh
# Stand-in for startdm.bat: shows the serial ports found here, so that the adapter's port can be found.
echo "Serial ports found:"
ls /dev/ttyS* /dev/ttyUSB* /dev/ttyACM* 2>/dev/null
