#!/usr/bin/env python3
"""Stand-in for the maker's update site: answers every GET on 127.0.0.1 with the page beside this
file, so a program whose http_proxy points here reads it in place of the real update page.
Usage: python3 serve.py [port]  (8080 by default)"""
import http.server
import pathlib
import sys

PAGE = pathlib.Path(__file__).with_name("ORCA_NyuinSeikyu_Print.html")


class Handler(http.server.BaseHTTPRequestHandler):
    def do_GET(self):
        body = PAGE.read_bytes()
        self.send_response(200)
        self.send_header("Content-Type", "text/html; charset=utf-8")
        self.send_header("Content-Length", str(len(body)))
        self.end_headers()
        self.wfile.write(body)


port = int(sys.argv[1]) if len(sys.argv) > 1 else 8080
http.server.HTTPServer(("127.0.0.1", port), Handler).serve_forever()
