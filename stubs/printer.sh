#!/bin/bash
# Stand-in for a printer, which this machine does not have: a CUPS print queue named CAL2K that
# prints to /dev/null, made the default queue, so that the program's Print button (frmResultH) has
# a printer to print to. Needs the Debian packages cups and cups-client; run as root.
set -e
pgrep -x cupsd > /dev/null || /usr/sbin/cupsd
for i in $(seq 40); do lpstat -r > /dev/null 2>&1 && break; sleep 0.25; done
lpadmin -p CAL2K -E -v file:///dev/null
lpadmin -d CAL2K
