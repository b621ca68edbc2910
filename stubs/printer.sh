#!/bin/sh
# Printer stand-in: a CUPS queue "Stub" that sends every job to /dev/null, made the default,
# so that the print preview has a printer's page settings.
pgrep -x cupsd >/dev/null || cupsd
until lpstat -r | grep -q 'is running'; do sleep 1; done
lpadmin -p Stub -E -v file:///dev/null -m drv:///sample.drv/generic.ppd
lpadmin -d Stub
