# Stand-in for the vendor's web server (licence file and downloads), which can't be reached here.
# It is reached as an HTTP proxy (http_proxy=http://127.0.0.1:port), so the addresses in the code stay.
# - the licence file (.../webfiles/Hafaala/Hafaala.txt): a licence server stand-in always refuses, so it
#   answers a line that none of its readers accepts: not "Confirm New Hard Drive" (frmSismatKnisa),
#   not a disk serial (eight hex digits, frmNov's new disk) and with Val() 0, fewer than any number of
#   properties frmNov lets one ask for.
# - the two downloads (showmypc.exe, NovUpdate.exe): a small placeholder file.
# - the latest version (.../webfiles/Hafaala/Update.txt): the one given as the second argument;
#   without one, 404, and the program takes its own version as the latest.
# - anything else: 404.
# Usage: python3 SharatSapak.py port [latest version] (port 0: a free one); prints the port once it serves.
import http.server, posixpath, sys, urllib.parse

SIRUV = "Refused"


class Sapak(http.server.BaseHTTPRequestHandler):
    def do_GET(self):
        nativ = urllib.parse.urlsplit(self.path).path
        if nativ.endswith("/webfiles/Hafaala/Hafaala.txt"):
            guf = (SIRUV + "\r\n").encode()
        elif posixpath.basename(nativ) in ("showmypc.exe", "NovUpdate.exe"):
            guf = b"placeholder of " + posixpath.basename(nativ).encode() + b"\n"
        elif nativ.endswith("/webfiles/Hafaala/Update.txt") and len(sys.argv) > 2:
            guf = sys.argv[2].encode()
        else:
            return self.send_error(404)
        self.send_response(200)
        self.send_header("Content-Type", "application/octet-stream")
        self.send_header("Content-Length", str(len(guf)))
        self.end_headers()
        self.wfile.write(guf)

    def log_message(self, *args):
        pass


srv = http.server.ThreadingHTTPServer(("127.0.0.1", int(sys.argv[1])), Sapak)
print(srv.server_address[1], flush=True)
srv.serve_forever()
