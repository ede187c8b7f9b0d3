#!/usr/bin/env python3
"""Board stand-in, not a real board: a relay and measuring board answering on a pseudo-terminal.

python3 stubs/device.py PORT [--all] [--bytes] [VALUE ...], run in the program's working
folder, links the pseudo-terminal there as COM<PORT>. Each command ends in CR: [id]O<n>H or
[id]O<n>L switches output n and is echoed with CR LF; VAL answers the next reading in turn
(V01=<first VALUE>, V02=<second VALUE>, ...), or with --all every reading in one reply; an empty
command is ignored, anything else gets no answer. With --bytes each answer goes out one byte at a
time, 20 ms apart, as a slow line delivers it.
"""
import os, pty, re, signal, sys, termios, time, tty

port, values = sys.argv[1], [v for v in sys.argv[2:] if not v.startswith("--")]
every, bytewise = "--all" in sys.argv, "--bytes" in sys.argv
master, slave = pty.openpty()
tty.setraw(slave)
attrs = termios.tcgetattr(slave)
attrs[6][termios.VMIN], attrs[6][termios.VTIME] = 0, 1
termios.tcsetattr(slave, termios.TCSANOW, attrs)
link = "COM" + port
if os.path.lexists(link):
    os.remove(link)
os.symlink(os.ttyname(slave), link)
signal.signal(signal.SIGTERM, lambda *_: sys.exit(0))
outputs, reading, pending = {}, 0, b""
print("board on", link, flush=True)


def send(answer):
    pieces = [answer[i:i + 1] for i in range(len(answer))] if bytewise else [answer]
    for piece in pieces:
        os.write(master, piece)
        time.sleep(0.02 if bytewise else 0)


try:
    while True:
        pending += os.read(master, 256)
        while b"\r" in pending:
            line, pending = pending.split(b"\r", 1)
            command = line.decode("ascii", "replace").strip()
            switch = re.fullmatch(r"\d*O(\d+)([HL])", command)
            if switch:
                outputs[int(switch.group(1))] = switch.group(2) == "H"
                print("outputs on:", sorted(n for n, on in outputs.items() if on), flush=True)
                send((command + "\r\n").encode())
            elif command == "VAL" and values:
                numbers = range(len(values)) if every else [reading]
                send("".join("V%02d=%s\r\n" % (n + 1, values[n]) for n in numbers).encode())
                reading = (reading + 1) % len(values)
finally:
    os.remove(link)
