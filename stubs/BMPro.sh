#!/bin/sh
# Stand-in for BMPro.exe, Bridgemate Pro: the Windows program that serves the Bridgemate devices at
# the tables from the tournament's .bws. The program starts "C:\Bridgemate Pro\BMPro.exe" (or
# LW & "Bridgemate Pro\BMPro.exe") with the .bws as argument; Mono drops the drive letter and runs
# "/Bridgemate Pro/BMPro.exe", where start.sh and tests/run.sh install this script. It only tells
# which database it got and ends, so the program goes on; the devices' part is stubs/bridgemates.sh.
bws="$(pwd)/$(printf '%s' "$1" | tr '\\' '/')"
echo "BMPro (Stand-in): Turnier $bws übernommen. Ergebnisse der Tische: sh stubs/bridgemates.sh \"$bws\"" >&2
