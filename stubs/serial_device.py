#!/usr/bin/env python3
"""Stand-in for the serial device (the LED sign or the relay board): not the device itself.

Opens a pseudo-terminal and links its far end under the name given (default /dev/ttyUSB9),
where SerialPort.GetPortNames() lists it. Prints every byte it receives, decoded as
Windows-1252 with CR and LF shown as \\r and \\n. It keeps the text that came after the last
"|" and answers "µ" with that text. Runs until Ctrl-C or SIGTERM, then removes the link.
"""
import os, signal, sys, tty

link = sys.argv[1] if len(sys.argv) > 1 else "/dev/ttyUSB9"
master, slave = os.openpty()
tty.setraw(slave)
if os.path.lexists(link):
    os.remove(link)
os.symlink(os.ttyname(slave), link)
signal.signal(signal.SIGTERM, lambda *_: sys.exit(0))
print("ready on", link, flush=True)
text = ""
try:
    while True:
        data = os.read(master, 1024).decode("cp1252")
        print("<", data.replace("\r", "\\r").replace("\n", "\\n"), flush=True)
        for c in data:
            if c == "|":
                text = ""
            elif c == "µ":
                os.write(master, text.encode("cp1252"))
                print(">", text, flush=True)
            else:
                text += c
except KeyboardInterrupt:
    pass
finally:
    os.remove(link)
