#!/bin/sh
# Stand-in for Internet Explorer, which Form1's Help > Order starts through
# Shell("C:\Program Files\Internet Explorer\iexplore.exe " & url). It opens no page:
# it prints the URL it receives and appends it to iexplore.log in the working folder.
echo "iexplore: $*"
echo "$*" >> iexplore.log
