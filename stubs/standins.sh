#!/usr/bin/env bash
# Stand-ins, not part of Slip21: starts two pseudo-terminals made with socat in place of the TWE
# receiver (/dev/ttyUSB0, other end /tmp/slip21-twe) and the XBee receiver (/dev/ttyUSB1, other end
# /tmp/slip21-xbee), and Debian's aiosmtpd on 127.0.0.1:2525 in place of the mail server (what it
# gets goes to /tmp/slip21-smtp.log); then runs the command given with ptyshim.c preloaded, so that
# Mono's SerialPort opens the ports. Write a line for a receiver to its other end, e.g.
#   printf ':7881150196810A2B3C001234000BB8000000354BFFFF01E1\r\n' > /tmp/slip21-twe
set -e
here=$(cd "$(dirname "$0")" && pwd)
gcc -shared -fPIC -o /tmp/slip21-ptyshim.so "$here/ptyshim.c" -ldl
pkill -f 'socat .*slip21-' || true
pkill -f 'aiosmtpd .*127.0.0.1:2525' || true
rm -f /dev/ttyUSB0 /dev/ttyUSB1 /tmp/slip21-twe /tmp/slip21-xbee
socat pty,raw,echo=0,link=/dev/ttyUSB0 pty,raw,echo=0,link=/tmp/slip21-twe >/dev/null 2>&1 &
socat pty,raw,echo=0,link=/dev/ttyUSB1 pty,raw,echo=0,link=/tmp/slip21-xbee >/dev/null 2>&1 &
PYTHONUNBUFFERED=1 /usr/bin/python3 -m aiosmtpd -n -l 127.0.0.1:2525 >/tmp/slip21-smtp.log 2>&1 &
for _ in $(seq 50); do
    [ -e /tmp/slip21-twe ] && [ -e /tmp/slip21-xbee ] && (exec 3<>/dev/tcp/127.0.0.1/2525) 2>/dev/null && break
    sleep 0.1
done
LD_PRELOAD=/tmp/slip21-ptyshim.so MONO_IOMAP=all exec "$@"
