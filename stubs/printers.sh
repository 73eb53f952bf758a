#!/usr/bin/env bash
# Stands in for the printers of a user's PC: two CUPS queues (Debian's cups), Office-Printer
# (the default) and Label-Printer, each with its own PPD. Their device never prints: both queues
# accept jobs but stay stopped, so jobs stay queued. Starts cupsd when it is not running.
set -eu
if ! lpstat -r 2>/dev/null | grep -q "is running"; then
    /usr/sbin/cupsd
    for try in $(seq 50); do
        lpstat -r 2>/dev/null | grep -q "is running" && break
        sleep 0.1
    done
fi
lpadmin -p Office-Printer -E -v file:///dev/null -m drv:///sample.drv/generic.ppd
lpadmin -p Label-Printer -E -v file:///dev/null -m drv:///sample.drv/dymo.ppd
cupsdisable Office-Printer Label-Printer
lpadmin -d Office-Printer
