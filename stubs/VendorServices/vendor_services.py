#!/usr/bin/env python3
"""Stand-in for the vendor's web services (helper-code look-up, registration, orders and payments).

These are licence and billing services: they are not rebuilt. This small server answers each request
as the real services answer a refusal, so the program's own checks stay in force:
the helper-code look-up never knows a code, no order is ever paid, no MRN is ever found.
Runs on 127.0.0.1 only: python3 vendor_services.py [port]   (default 8390)
"""
import itertools
import sys
from http.server import BaseHTTPRequestHandler, ThreadingHTTPServer
from urllib.parse import urlsplit

orders = itertools.count(1)

ANSWERS = {
    "/getdealermob2.php": lambda: "Invalid Code",
    "/PaymentRegister.php": lambda: "Invalid",
    "/createorder2.php": lambda: "ORD%06d" % next(orders),   # an order is made, and stays unpaid
    "/paytmgateway2.php": lambda: "Payment is not available: the order stays unpaid.",
    "/checkorderstatus2.php": lambda: "Invalid",
    "/checkmrn.php": lambda: "ErrorMrn",
}


class Handler(BaseHTTPRequestHandler):
    def do_GET(self):
        answer = ANSWERS.get(urlsplit(self.path).path)
        body = (answer() if answer else "Not found").encode("utf-8")
        self.send_response(200 if answer else 404)
        self.send_header("Content-Type", "text/plain; charset=utf-8")
        self.send_header("Content-Length", str(len(body)))
        self.end_headers()
        self.wfile.write(body)


if __name__ == "__main__":
    port = int(sys.argv[1]) if len(sys.argv) > 1 else 8390
    ThreadingHTTPServer(("127.0.0.1", port), Handler).serve_forever()
