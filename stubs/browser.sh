#!/bin/sh
# Stand-in for a web browser, which this machine lacks. Mono 6.8's Process.Start(url) never reaches
# xdg-open: it runs the address itself as a program path, found under the working folder or a PATH
# folder, so the README's start command puts browser/site and browser/pages on PATH, where each
# address that the program opens is a link to this script. It prints the address it was started
# as and appends it to the file that OPENED_URLS names (by default /tmp/opened-urls.txt).
url="http://$(echo "${0#*/http:}" | sed 's#^/*##')"
echo "$url"
echo "$url" >> "${OPENED_URLS:-/tmp/opened-urls.txt}"
