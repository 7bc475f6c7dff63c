#!/usr/bin/env python3
"""Test helper: closes a program's top-level window as a person would with the window's close
button (a WM_DELETE_WINDOW message), found by its title. Exits 1 when no such window shows up.
Usage: close_window.py TITLE [seconds to wait for it]"""
import sys
import time
from Xlib import X, display, protocol

title, wait = sys.argv[1], float(sys.argv[2]) if len(sys.argv) > 2 else 30
d = display.Display()


def name(w):
    p = w.get_full_property(d.intern_atom("_NET_WM_NAME"), d.intern_atom("UTF8_STRING"))
    n = p.value if p else w.get_wm_name()
    return n.decode("utf-8", "replace") if isinstance(n, bytes) else n


deadline = time.time() + wait
while time.time() < deadline:
    for w in d.screen().root.query_tree().children:
        if name(w) == title and w.get_attributes().map_state == X.IsViewable:
            w.send_event(protocol.event.ClientMessage(window=w, client_type=d.intern_atom("WM_PROTOCOLS"),
                         data=(32, [d.intern_atom("WM_DELETE_WINDOW"), X.CurrentTime, 0, 0, 0])))
            d.flush()
            sys.exit(0)
    time.sleep(0.2)
sys.exit(1)
