#!/usr/bin/env python3
"""Stand-in for the vendor's web services (helper-code look-up, registration, orders and payments).

These are licence and billing services: they are not rebuilt. This small server reads the query of
each call and answers as the real services answer a refusal, so the program's own checks stay in force:
the helper-code look-up never knows a code, no registration is granted, an order is recorded but never
paid, no MRN is ever found. A call without the fields the program always sends gets the error answer
its caller handles.
Runs on 127.0.0.1 only: python3 vendor_services.py [port]   (default 8390)
"""
import itertools
import sys
import threading
from http.server import BaseHTTPRequestHandler, ThreadingHTTPServer
from urllib.parse import parse_qs, urlsplit

ORDER_FIELDS = ("Dealer_Name", "macaddr", "RegOption")   # sent with every registration and order
orders = {}                                              # order id -> the fields it was created with
numbers = itertools.count(1)
lock = threading.Lock()


def lacks(query, fields):
    return [f for f in fields if f not in query or (f != "macaddr" and not query[f].strip())]


def helper_code(query):
    return "Invalid Code"                     # no dealer code is ever known, sent or not


def register_payment(query):
    missing = lacks(query, ORDER_FIELDS)
    if missing:
        return "Error: missing " + ", ".join(missing)
    return "Invalid"                          # no MRN is ever verified, so nothing is registered


def create_order(query):
    missing = lacks(query, ORDER_FIELDS)
    if missing:
        return "Error: missing " + ", ".join(missing)
    with lock:
        order = "ORD%06d" % next(numbers)
        orders[order] = query
    return order


def payment_page(query):
    order = query.get("orderid", "")
    fields = orders.get(order)
    if fields is None:
        return "Order '%s' is not known here." % order if order else "No order id was sent."
    lines = ["Order: " + order, "Dealer: " + fields["Dealer_Name"], "MAC address: " + fields["macaddr"]]
    lines += ["%s: %s" % (f, fields[f]) for f in ("RegOption", "NoofFilesoption", "softoption", "regNo") if f in fields]
    return "\n".join(lines + ["Payment is not available here: the order stays unpaid."])


def order_status(query):
    return "Invalid"                          # unknown or unpaid: no order is ever paid


def check_mrn(query):
    return "ErrorMrn"                         # no MRN record is ever found, sent or not


ANSWERS = {"/getdealermob2.php": helper_code, "/PaymentRegister.php": register_payment,
           "/createorder2.php": create_order, "/paytmgateway2.php": payment_page,
           "/checkorderstatus2.php": order_status, "/checkmrn.php": check_mrn}


class Handler(BaseHTTPRequestHandler):
    def do_GET(self):
        parts = urlsplit(self.path)
        answer = ANSWERS.get(parts.path)
        query = {k: v[0] for k, v in parse_qs(parts.query, keep_blank_values=True).items()}
        body = (answer(query) if answer else "Not found").encode("utf-8")
        self.send_response(200 if answer else 404)
        self.send_header("Content-Type", "text/plain; charset=utf-8")
        self.send_header("Content-Length", str(len(body)))
        self.end_headers()
        self.wfile.write(body)


if __name__ == "__main__":
    port = int(sys.argv[1]) if len(sys.argv) > 1 else 8390
    ThreadingHTTPServer(("127.0.0.1", port), Handler).serve_forever()
