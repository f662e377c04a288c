#!/usr/bin/env python3
"""Stand-in for the program's website: serves the files of a folder on 127.0.0.1, for any host name,
answering the absolute request targets (http://host/path) that a client sends through a proxy.
The program reaches it with http_proxy=http://127.0.0.1:PORT.

Usage: site.py FOLDER PORT
"""
import functools
import http.server
import sys
import urllib.parse


class Handler(http.server.SimpleHTTPRequestHandler):
    def translate_path(self, path):
        return super().translate_path(urllib.parse.urlsplit(path).path)


http.server.ThreadingHTTPServer(("127.0.0.1", int(sys.argv[2])),
                                functools.partial(Handler, directory=sys.argv[1])).serve_forever()
