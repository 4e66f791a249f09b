#!/usr/bin/env python3
"""Stand-in for the download manager that fetches DatMaker03's URL.lst (not the real program).

    python3 stubs/download.py src/URL.lst FOLDER

Reads the URLs between <TAB_URL> and </TAB_URL>, fetches each (through http_proxy, so from
stubs/jma_server.py) and saves it under FOLDER as host/path_query with the query URL-decoded:
the names that DatMaker03's "キャッシュを処理" reads.
"""
import os
import sys
import urllib.request
from urllib.parse import unquote, urlsplit

text = open(sys.argv[1], encoding="utf-8-sig").read()
for url in text.split("<TAB_URL>", 1)[1].split("</TAB_URL>", 1)[0].split():
    parts = urlsplit(url)
    path = os.path.join(sys.argv[2], parts.netloc + parts.path + "_" + unquote(parts.query))
    os.makedirs(os.path.dirname(path), exist_ok=True)
    with urllib.request.urlopen(url) as response, open(path, "wb") as cache:
        cache.write(response.read())
