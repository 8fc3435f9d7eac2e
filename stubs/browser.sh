#!/bin/sh
# Stand-in for the web browser, a host program that this machine lacks. Mono's Process.Start runs an address
# as the file of that name under the working directory, so the start and test commands copy this script to
# https:/www.vendor.example there. It takes the address from the name it was started under, says that it
# opened it and appends it to browser-history.txt in the working directory.
address="https:${0#*https:}"
echo "Browser stand-in opened $address"
echo "$address" >> browser-history.txt
