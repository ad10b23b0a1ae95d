#!/usr/bin/python3
"""Stand-in for ipinfo.io and for www.geonames.org's flags: one HTTP server on 127.0.0.1:80, which
stubs/run names for both hosts. /ip answers the caller's own address; /city, /region, /country,
/loc, /org and /timezone answer that address's field from $SPI_STUB_DATA/ipinfo.tsv (read on every
request); /flags/x/CODE.gif answers the flag from Debian's famfamfam-flag-gif. Anything else: 404."""
import ipaddress
import os
import re
from http.server import BaseHTTPRequestHandler, ThreadingHTTPServer

FIELDS = ["city", "region", "country", "loc", "org", "timezone"]
FLAGS = "/usr/share/flags/countries/16x11/"


def fields_of(address):
    with open(os.path.join(os.environ["SPI_STUB_DATA"], "ipinfo.tsv"), encoding="utf-8") as table:
        for line in table:
            row = line.rstrip("\n").split("\t")
            if not line.startswith("#") and len(row) == 7 and ipaddress.ip_address(address) in ipaddress.ip_network(row[0]):
                return dict(zip(FIELDS, row[1:]))
    return None


class Handler(BaseHTTPRequestHandler):
    def do_GET(self):
        caller = self.client_address[0]
        flag = re.fullmatch(r"/flags/x/([a-z]{2}\.gif)", self.path)
        if self.path == "/ip":
            self.answer(caller.encode() + b"\n", "text/plain; charset=utf-8")
        elif self.path[1:] in FIELDS and (found := fields_of(caller)) is not None:
            self.answer(found[self.path[1:]].encode() + b"\n", "text/plain; charset=utf-8")
        elif flag and os.path.exists(FLAGS + flag.group(1)):
            with open(FLAGS + flag.group(1), "rb") as image:
                self.answer(image.read(), "image/gif")
        else:
            self.send_error(404)

    def answer(self, body, content_type):
        self.send_response(200)
        self.send_header("Content-Type", content_type)
        self.send_header("Content-Length", str(len(body)))
        self.end_headers()
        self.wfile.write(body)


ThreadingHTTPServer(("127.0.0.1", 80), Handler).serve_forever()
