#!/bin/sh
# Stand-in for the default web browser, for machines with none: xdg-open runs it through the
# BROWSER variable, and it prints the address it is handed instead of opening it.
printf '%s\n' "$1"
