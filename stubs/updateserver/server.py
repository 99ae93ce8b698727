#!/usr/bin/env python3
"""Stand-in for PC Boost's update host (updates.example), which cannot be had here.

A small HTTP server on 127.0.0.1 that PC Boost reaches as its HTTP proxy (Mono honours http_proxy):
it answers any request for Updates.txt with the feed beside this file, any .png with the blank
placeholder picture beside this file, and any .exe with the helper stand-in program
(stubs/Components), which does nothing under an update's name. Run it beside the program:

    python3 stubs/updateserver/server.py [port]       # port 8765 by default
    http_proxy=http://127.0.0.1:8765 ... mono PcBoost.exe
"""
import http.server
import os
import sys
import urllib.parse

HERE = os.path.dirname(os.path.abspath(__file__))
PROGRAM = os.path.join(HERE, '..', 'Components', 'bin', 'Debug', 'net48', 'Components.exe')


class Handler(http.server.BaseHTTPRequestHandler):
    def do_GET(self):
        path = urllib.parse.urlsplit(self.path).path
        if path.endswith('/Updates.txt'):
            name, kind = os.path.join(HERE, 'Updates.txt'), 'text/plain'
        elif path.endswith('.png'):
            name, kind = os.path.join(HERE, 'picture.png'), 'image/png'
        elif path.endswith('.exe'):
            name, kind = PROGRAM, 'application/octet-stream'
        else:
            self.send_error(404)
            return
        with open(name, 'rb') as f:
            data = f.read()
        self.send_response(200)
        self.send_header('Content-Type', kind)
        self.send_header('Content-Length', str(len(data)))
        self.end_headers()
        self.wfile.write(data)


if __name__ == '__main__':
    port = int(sys.argv[1]) if len(sys.argv) > 1 else 8765
    http.server.ThreadingHTTPServer(('127.0.0.1', port), Handler).serve_forever()
