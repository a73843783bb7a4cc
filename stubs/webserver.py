#!/usr/bin/env python3
"""Stand-in for the web hosts that the programs fetch from (brabetroNet's probe and text files,
JalraNix's font lists and archives, RosettaCalc's manuals). It serves plain HTTP on 127.0.0.1 as
the programs' proxy: a request for http://HOST/PATH gets the file FOLDER/HOST/PATH (a folder gets
a listing; what is missing gets 404). Runs point the programs at it with http_proxy.

Usage: webserver.py FOLDER [PORT]   (PORT 0 or none: a free port). Prints the port on the first
line of stdout, then serves until it is stopped."""
import http.server
import os
import sys
import urllib.parse

ROOT = os.path.abspath(sys.argv[1])


class Handler(http.server.SimpleHTTPRequestHandler):
    def translate_path(self, path):
        url = urllib.parse.urlsplit(path)
        host = (url.hostname or self.headers.get("Host", "").split(":")[0]).lower()
        if host in ("", ".", ".."):
            host = "_"
        self.directory = os.path.join(ROOT, host)
        return super().translate_path(url.path or "/")

    def log_message(self, format, *args):
        sys.stderr.write("webserver: %s\n" % (format % args))


server = http.server.ThreadingHTTPServer(("127.0.0.1", int(sys.argv[2]) if len(sys.argv) > 2 else 0), Handler)
print(server.server_address[1], flush=True)
server.serve_forever()
