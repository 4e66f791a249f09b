#!/usr/bin/env python3
"""Stand-in for the weather agency's pages that the data tools read (not the real site).

    python3 stubs/jma_server.py PORT        then   export http_proxy=http://127.0.0.1:PORT

The program asks for http://www.data.jma.go.jp/obd/stats/etrn/... through the proxy; this
server answers from its own small table, in the layout that the program's parsers read:
  select/prefecture00.php   the map of the areas
  select/prefecture.php     the map of one area's stations (prec_no=)
  view/nml_sfc_d.php, view/nml_amd_d.php   one station's daily normals of one month
                            (block_no=, month=), from the monthly normals in the table
Pages are UTF-8, the system's default encoding here.
"""
import http.server
import sys
from urllib.parse import parse_qs, quote, urlsplit

DAYS = [31, 29, 31, 30, 31, 30, 31, 31, 30, 31, 30, 31]

# prec_no: area name, then its stations:
#   (kind 's'/'a', block_no, name, kana, longitude, latitude, altitude or '',
#    monthly precipitation (None: not observed, the page shows ///), mean, max, min)
AREAS = {
    44: ("東京都", [
        ("s", "47662", "東京", "トウキョウ", 139.750, 35.692, 25.2,
         [59.7, 56.5, 116.0, 133.7, 139.7, 167.8, 156.2, 154.7, 224.9, 234.8, 96.3, 57.9],
         [5.4, 6.1, 9.4, 14.3, 18.8, 21.9, 25.7, 26.9, 23.3, 18.0, 12.5, 7.7],
         [9.8, 10.9, 14.2, 19.4, 23.6, 26.1, 29.9, 31.3, 27.5, 22.0, 16.7, 12.0],
         [1.2, 2.1, 5.0, 9.8, 14.6, 18.5, 22.4, 23.5, 20.3, 14.8, 8.8, 3.8]),
        ("s", "47675", "大島", "オオシマ", 139.362, 34.748, 74.0,
         [134.9, 160.3, 264.2, 256.6, 262.1, 344.9, 227.2, 189.1, 310.4, 364.6, 200.2, 124.9],
         [7.4, 7.6, 10.2, 14.1, 17.6, 20.4, 24.3, 25.6, 23.3, 18.9, 14.5, 9.9],
         [11.0, 11.4, 14.1, 18.0, 21.4, 23.7, 27.3, 29.0, 26.6, 22.2, 17.8, 13.4],
         [4.0, 4.0, 6.5, 10.4, 14.3, 17.7, 21.7, 22.9, 20.6, 16.0, 11.2, 6.5]),
    ]),
    50: ("静岡県", [
        ("s", "47656", "静岡", "シズオカ", 138.405, 34.975, 14.1,
         [79.6, 105.2, 207.5, 207.5, 202.4, 300.9, 285.6, 201.8, 308.9, 239.3, 129.4, 74.4],
         [7.1, 7.8, 10.8, 15.1, 19.2, 22.4, 26.1, 27.2, 24.7, 19.8, 14.7, 9.6],
         [12.5, 13.1, 15.9, 20.1, 23.6, 26.0, 29.6, 31.0, 28.4, 23.7, 19.4, 14.9],
         [2.3, 3.0, 6.0, 10.4, 15.1, 19.2, 23.2, 24.2, 21.5, 16.1, 10.4, 4.9]),
        ("s", "47639", "富士山", "フジサン", 138.727, 35.360, 3775.1,
         [90.0, 100.0, 180.0, 210.0, 220.0, 300.0, 310.0, 260.0, 330.0, 250.0, 140.0, 80.0],
         [-17.9, -17.5, -14.1, -9.6, -4.5, 0.0, 4.2, 5.6, 1.9, -4.2, -10.0, -15.1],
         [-14.6, -14.2, -10.6, -6.2, -1.0, 3.5, 7.8, 9.4, 5.7, -0.5, -6.7, -11.8],
         [-21.1, -21.0, -17.6, -13.0, -7.9, -3.3, 1.3, 2.5, -1.5, -7.8, -13.3, -18.4]),
    ]),
    62: ("大阪府", [
        ("s", "47772", "大阪", "オオサカ", 135.518, 34.682, 23.0,
         [47.0, 60.1, 103.0, 101.9, 136.5, 185.1, 174.4, 113.0, 152.8, 136.0, 80.3, 62.3],
         [6.2, 6.9, 10.3, 15.6, 20.6, 24.2, 28.2, 29.6, 25.8, 19.9, 14.0, 8.7],
         [9.7, 10.7, 14.4, 20.1, 25.2, 28.3, 32.3, 34.2, 30.0, 24.1, 17.9, 12.3],
         [3.0, 3.3, 6.2, 11.0, 16.1, 20.5, 24.7, 25.8, 22.1, 16.0, 10.2, 5.4]),
        ("a", "62091", "堺", "サカイ", 135.483, 34.555, "", None,
         [5.7, 6.3, 9.7, 15.0, 20.0, 23.6, 27.6, 28.8, 25.0, 19.1, 13.3, 8.1],
         [10.0, 11.0, 14.8, 20.4, 25.3, 28.3, 32.1, 33.9, 29.8, 23.9, 17.9, 12.5],
         [1.7, 2.0, 4.9, 9.9, 15.1, 19.7, 24.0, 24.8, 21.0, 14.8, 9.0, 3.9]),
    ]),
    63: ("兵庫県", [
        ("s", "47770", "神戸", "コウベ", 135.212, 34.697, 5.3,
         [39.2, 55.0, 90.3, 99.6, 125.0, 185.3, 150.5, 86.6, 155.7, 106.2, 60.5, 46.3],
         [6.2, 6.6, 9.8, 15.1, 19.8, 23.3, 27.1, 28.6, 25.5, 19.9, 14.1, 8.7],
         [9.6, 10.3, 13.7, 19.2, 23.9, 26.9, 30.8, 32.5, 29.4, 23.8, 17.8, 12.2],
         [3.0, 3.2, 6.1, 11.1, 16.1, 20.2, 24.3, 25.7, 22.4, 16.5, 10.6, 5.5]),
    ]),
    74: ("高知県", [
        ("s", "47893", "高知", "コウチ", 133.548, 33.567, 0.5,
         [59.1, 107.8, 174.8, 225.3, 280.4, 359.5, 357.3, 284.1, 398.7, 207.2, 129.1, 83.5],
         [6.7, 7.9, 11.4, 16.0, 20.2, 23.3, 27.2, 27.9, 25.3, 20.3, 14.6, 9.0],
         [12.5, 13.9, 17.3, 21.7, 25.2, 27.3, 31.1, 32.3, 29.9, 25.6, 20.3, 14.9],
         [1.5, 2.6, 5.9, 10.6, 15.4, 19.8, 23.8, 24.4, 21.5, 15.6, 9.4, 3.6]),
        ("a", "74516", "佐賀", "サガ", 133.097, 33.077, 8.0,
         [80.0, 120.0, 200.0, 240.0, 270.0, 380.0, 330.0, 270.0, 360.0, 220.0, 140.0, 95.0],
         [7.9, 8.7, 11.8, 16.0, 19.9, 22.9, 26.6, 27.4, 25.2, 20.8, 15.5, 10.2],
         [12.4, 13.5, 16.5, 20.6, 24.2, 26.4, 30.0, 31.2, 29.0, 24.9, 19.9, 14.8],
         [3.4, 4.2, 7.2, 11.4, 15.8, 19.8, 23.8, 24.2, 21.8, 16.7, 11.2, 5.6]),
    ]),
    85: ("佐賀県", [
        ("s", "47813", "佐賀", "サガ", 130.305, 33.265, 5.5,
         [54.1, 79.3, 125.2, 165.7, 189.1, 335.4, 329.5, 215.4, 174.2, 89.6, 86.2, 58.4],
         [5.9, 7.3, 10.6, 15.2, 19.9, 23.5, 27.4, 28.3, 24.8, 19.4, 13.6, 8.0],
         [10.3, 12.1, 15.6, 20.6, 25.3, 28.0, 31.6, 33.1, 29.5, 24.4, 18.4, 12.7],
         [2.1, 3.0, 6.0, 10.2, 15.0, 19.6, 23.9, 24.5, 20.9, 15.0, 9.4, 4.1]),
    ]),
}
# 大島 stands twice on its area's map, the second time with another altitude.
TWICE = "47675"


def area_tag(alt, href, extra=""):
    return f'<area shape="rect" coords="0,0,10,10" alt="{alt}" href="{href}"{extra}>\n'


def prefecture00():
    # The map of the areas has the link before the name.
    tags = "".join(f'<area shape="rect" coords="0,0,10,10" href="prefecture.php?prec_no={no}&block_no=&block_ch='
                   f'&year=&month=&day=&view=" alt="{name}">\n' for no, (name, _) in AREAS.items())
    return f'<html><body><div id="main"><map name="point">\n{tags}</map>\n</div></body></html>'


def prefecture(prec_no):
    name, stations = AREAS[prec_no]
    tags = ""
    for s in stations:
        kind, block, sname, kana, lon, lat, alt = s[:7]
        href = (f"../index.php?prec_no={prec_no}&prec_ch={quote(name)}&block_no={block}"
                f"&block_ch={quote(sname)}&year=&month=&day=&view=")
        for altitude in ([alt, alt + 100] if block == TWICE else [alt]):
            # viewPoint: kind, block_no, name, kana, prec_no, area, longitude, latitude, altitude,
            # then what is observed (precipitation, temperature, wind, sunshine, snow, humidity,
            # pressure, visibility).
            flags = ",".join("'1'" for _ in range(8))
            point = f"'{kind}','{block}','{sname}','{kana}','{prec_no}','{name}','{lon}','{lat}','{altitude}',{flags}"
            tags += area_tag(sname, href, f' onmouseover="javascript:viewPoint({point});"')
    return ('<html><body><table><tr><td class="nwtop" colspan="2" style="font-weight:bold; text-align:center">'
            f'{name}</td></tr></table>\n<map name="point">\n{tags}</map></body></html>')


def daily(monthly, month, day):
    """The value of a day, between the mid-month values of the monthly normals."""
    x = month - 1 + (day - 0.5) / DAYS[month - 1] - 0.5
    i = int(x // 1)
    f = x - i
    return monthly[i % 12] * (1 - f) + monthly[(i + 1) % 12] * f


def normals(block, month):
    station = next(s for _, stations in AREAS.values() for s in stations if s[1] == block)
    name, precipitation = station[2], station[7]
    per_day = None if precipitation is None else [p / d for p, d in zip(precipitation, DAYS)]
    row = '<tr class="mtx">' if station[0] == "s" else '<tr class="mtx" style="text-align:center">'
    rows = ""
    for day in range(1, DAYS[month - 1] + 1):
        cells = ["///" if per_day is None else f"{daily(per_day, month, day):.1f}"]
        cells += [f"{daily(values, month, day):.1f}" for values in station[8:11]]
        rows += row + f"<td>{day}日</td>" + "".join(f"<td>{c}</td>" for c in cells) + "</tr>\n"
    return (f'<html><body><table class="data2_s" summary="平年値"><caption>{name} {month}月 日ごとの平年値</caption>\n'
            '<tr><th></th><th>降水量(mm)</th><th>平均気温(℃)</th><th>最高気温(℃)</th><th>最低気温(℃)</th></tr>\n'
            f"{rows}</table></body></html>")


class Handler(http.server.BaseHTTPRequestHandler):
    def do_GET(self):
        url = urlsplit(self.path)
        query = parse_qs(url.query)
        page = url.path.rsplit("/", 1)[-1]
        try:
            if page == "prefecture00.php":
                body = prefecture00()
            elif page == "prefecture.php":
                body = prefecture(int(query["prec_no"][0]))
            elif page in ("nml_sfc_d.php", "nml_amd_d.php"):
                body = normals(query["block_no"][0], int(query["month"][0]))
            else:
                raise KeyError(page)
        except (KeyError, ValueError, StopIteration):
            self.send_error(404)
            return
        data = body.encode("utf-8")
        self.send_response(200)
        self.send_header("Content-Type", "text/html")
        self.send_header("Content-Length", str(len(data)))
        self.end_headers()
        self.wfile.write(data)


if __name__ == "__main__":
    http.server.ThreadingHTTPServer(("127.0.0.1", int(sys.argv[1])), Handler).serve_forever()
