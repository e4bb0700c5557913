"""Stand-in for the check-IP web service: answers any GET with "Current IP Address: " and the
caller's address as its socket sees it. Runs set http_proxy to it, which Mono's WebClient honours.
Usage: python3 checkip.py PORT
"""
import sys
from http.server import BaseHTTPRequestHandler, HTTPServer


class CheckIp(BaseHTTPRequestHandler):
    def do_GET(self):
        body = f"<html><body>Current IP Address: {self.client_address[0]}</body></html>".encode()
        self.send_response(200)
        self.send_header("Content-Type", "text/html")
        self.send_header("Content-Length", str(len(body)))
        self.end_headers()
        self.wfile.write(body)


HTTPServer(("127.0.0.1", int(sys.argv[1])), CheckIp).serve_forever()
