#!/usr/bin/env python3
"""Stands in for a serial postal scale (comscale.vb talks to it). It opens a pseudo-terminal, links
its device under a serial port name (default /dev/ttyUSB9, a name Mono's SerialPort.GetPortNames()
lists) and answers each weight request "W" (CR and LF are ignored) with the scale's 6-byte report:
03 (report), 04 (status: stable), 0C (unit: pounds), FE (exponent -2), then the weight in hundredths
of a pound, low byte first. The weight is given on the command line.

usage: scale.py HUNDREDTHS_OF_A_POUND [PORT_NAME]
"""
import os
import signal
import sys
import tty


def report(hundredths):
    return bytes([0x03, 0x04, 0x0C, 0xFE, hundredths & 0xFF, (hundredths >> 8) & 0xFF])


def main():
    if len(sys.argv) < 2:
        sys.exit(__doc__)
    hundredths = int(sys.argv[1])
    if not 0 <= hundredths <= 0xFFFF:
        sys.exit("the weight must be 0 to 65535 hundredths of a pound")
    link = sys.argv[2] if len(sys.argv) > 2 else "/dev/ttyUSB9"
    master, slave = os.openpty()
    tty.setraw(slave)  # until the program sets its own modes; the slave stays open between clients
    if os.path.lexists(link):
        os.remove(link)
    os.symlink(os.ttyname(slave), link)

    def stop(*_):
        if os.path.islink(link) and os.readlink(link) == os.ttyname(slave):
            os.remove(link)
        sys.exit(0)

    signal.signal(signal.SIGTERM, stop)
    signal.signal(signal.SIGINT, stop)
    print("scale on %s -> %s, weight %d hundredths of a pound" % (link, os.ttyname(slave), hundredths), flush=True)
    while True:
        data = os.read(master, 256)
        for b in data:
            if b == ord("W"):
                os.write(master, report(hundredths))
                print("W -> " + report(hundredths).hex(" "), flush=True)


if __name__ == "__main__":
    main()
