#!/usr/bin/env python3
"""Stand-in for the licence server that Register asks about an activation key, which cannot be had.

It refuses every key: each request, whatever it holds, is answered "INVALID". It listens on this
machine only, on the port given (8707 if none), where My.Settings.LicenceServer points.
"""
import http.server
import sys


class Refuse(http.server.BaseHTTPRequestHandler):
    def do_GET(self):
        body = b"INVALID"
        self.send_response(200)
        self.send_header("Content-Length", str(len(body)))
        self.end_headers()
        self.wfile.write(body)

    do_POST = do_GET

    def log_message(self, *args):
        pass


if __name__ == "__main__":
    port = int(sys.argv[1]) if len(sys.argv) > 1 else 8707
    http.server.HTTPServer(("localhost", port), Refuse).serve_forever()
