#!/usr/bin/env python3
# Stand-in for the silver news and quote services that Silver Stock Tracker reads over HTTP.
# It listens on 127.0.0.1 at the port and paths of the NewsService and QuoteService settings in
# src/App.config. GET the news path: the text of news.txt. GET the quotes path with
# ?symbols=A,B,...: a line "SYMBOL,price" for each symbol asked, in that order, from prices.txt
# (one "SYMBOL,price" a line), "SYMBOL,N/A" where it has none. Both files are read afresh for each request.
import os, urllib.parse, xml.etree.ElementTree as ET
from http.server import BaseHTTPRequestHandler, ThreadingHTTPServer

HERE = os.path.dirname(os.path.abspath(__file__))
settings = {add.get("key"): add.get("value") for add in ET.parse(os.path.join(HERE, "..", "src", "App.config")).iter("add")}
news = urllib.parse.urlsplit(settings["NewsService"])
quotes = urllib.parse.urlsplit(settings["QuoteService"])


def read(name):
    with open(os.path.join(HERE, name), encoding="utf-8") as f:
        return f.read()


class Handler(BaseHTTPRequestHandler):
    def do_GET(self):
        url = urllib.parse.urlsplit(self.path)
        if url.path == news.path:
            body = read("news.txt")
        elif url.path == quotes.path:
            prices = dict(line.strip().split(",", 1) for line in read("prices.txt").splitlines() if "," in line)
            symbols = urllib.parse.parse_qs(url.query).get("symbols", [""])[0].split(",")
            body = "".join(f"{symbol},{prices.get(symbol, 'N/A')}\n" for symbol in symbols)
        else:
            return self.send_error(404)
        data = body.encode()
        self.send_response(200)
        self.send_header("Content-Type", "text/plain; charset=utf-8")
        self.send_header("Content-Length", str(len(data)))
        self.end_headers()
        self.wfile.write(data)


ThreadingHTTPServer(("127.0.0.1", news.port), Handler).serve_forever()
