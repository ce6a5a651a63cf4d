#!/usr/bin/env python3
"""Stand-in for the maker's update site (www.galdavel.example), which cannot be had here.

It listens on 127.0.0.1 as an HTTP proxy: the program's request for
http://www.galdavel.example/programs/rnwizard/version.dat, sent through it by http_proxy,
is answered with the file of that path under a folder (site/ beside this file, unless one
is given). Usage: server.py PORT [FOLDER]
"""
import functools
import http.server
import os
import sys
import urllib.parse


class ProxyHandler(http.server.SimpleHTTPRequestHandler):
    def translate_path(self, path):
        # A proxy is asked for the whole URL; only its path names the file.
        return super().translate_path(urllib.parse.urlsplit(path).path)


port = int(sys.argv[1])
folder = sys.argv[2] if len(sys.argv) > 2 else os.path.join(os.path.dirname(os.path.abspath(__file__)), "site")
handler = functools.partial(ProxyHandler, directory=folder)
http.server.ThreadingHTTPServer(("127.0.0.1", port), handler).serve_forever()
