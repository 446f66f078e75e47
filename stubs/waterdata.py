"""Stand-in for the USGS water-data service's instantaneous values (/nwis/iv/), on loopback.

The program keeps its own URL; http_proxy points it here, and this server answers the proxied
request. For the sites and parameterCd asked it returns a WaterML 2.0 document with one time
series per parameter (00060 discharge in cfs, 00065 gage height in feet), each holding the
latest reading of that site and parameter in the readings file: lines of
site,parameter,time,value, read anew for each request. A site the file lacks gets no series.

Usage: python3 waterdata.py PORT READINGS_FILE
"""
import csv
import sys
from http.server import BaseHTTPRequestHandler, ThreadingHTTPServer
from urllib.parse import parse_qs, urlsplit
from xml.sax.saxutils import escape, quoteattr

PARAMETERS = {"00060": ("Discharge, cubic feet per second", "ft3/s"), "00065": ("Gage height, feet", "ft")}


def latest(readings, site, parameter):
    found = None
    with open(readings, newline="") as f:
        for row in csv.reader(f):
            row = [cell.strip() for cell in row]
            if len(row) == 4 and row[0] == site and row[1] == parameter and (found is None or row[2] >= found[0]):
                found = (row[2], row[3])
    return found


def series(site, parameter, time, value):
    name, unit = PARAMETERS[parameter]
    key = f"{site}.{parameter}"
    return f"""  <wml2:observationMember>
    <om:OM_Observation gml:id={quoteattr("obs." + key)}>
      <om:observedProperty xlink:href={quoteattr("#" + parameter)} xlink:title={quoteattr(name)}/>
      <om:featureOfInterest xlink:href={quoteattr("#" + site)}/>
      <om:result>
        <wml2:MeasurementTimeseries gml:id={quoteattr("ts." + key)}>
          <wml2:defaultPointMetadata>
            <wml2:DefaultTVPMeasurementMetadata>
              <wml2:uom code={quoteattr(unit)}/>
            </wml2:DefaultTVPMeasurementMetadata>
          </wml2:defaultPointMetadata>
          <wml2:point>
            <wml2:MeasurementTVP>
              <wml2:time>{escape(time)}</wml2:time>
              <wml2:value>{escape(value)}</wml2:value>
            </wml2:MeasurementTVP>
          </wml2:point>
        </wml2:MeasurementTimeseries>
      </om:result>
    </om:OM_Observation>
  </wml2:observationMember>
"""


class Service(BaseHTTPRequestHandler):
    def log_message(self, format, *args):
        pass

    def do_GET(self):
        url = urlsplit(self.path)
        if url.path != "/nwis/iv/":
            self.send_error(404)
            return
        query = parse_qs(url.query)
        body = ['<?xml version="1.0" encoding="UTF-8"?>\n<wml2:Collection xmlns:wml2="http://www.opengis.net/waterml/2.0"'
                ' xmlns:om="http://www.opengis.net/om/2.0" xmlns:gml="http://www.opengis.net/gml/3.2"'
                ' xmlns:xlink="http://www.w3.org/1999/xlink" gml:id="Collection">\n']
        for site in ",".join(query.get("sites", [])).split(","):
            for parameter in ",".join(query.get("parameterCd", [])).split(","):
                reading = parameter in PARAMETERS and latest(self.server.readings, site, parameter)
                if reading:
                    body.append(series(site, parameter, *reading))
        body.append("</wml2:Collection>\n")
        data = "".join(body).encode()
        self.send_response(200)
        self.send_header("Content-Type", "application/xml")
        self.send_header("Content-Length", str(len(data)))
        self.end_headers()
        self.wfile.write(data)


if __name__ == "__main__":
    server = ThreadingHTTPServer(("127.0.0.1", int(sys.argv[1])), Service)
    server.readings = sys.argv[2]
    server.serve_forever()
