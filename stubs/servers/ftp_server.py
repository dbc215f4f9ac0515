#!/usr/bin/python3
"""talteNia stand-in: local FTP server (pyftpdlib) replacing the department's file server.

Accepts exactly the user/password pairs the program's source uses, with full rights on one
root folder holding Stock_Filename/ and fileupdate/ (and File/, the order module's web folder;
the same root is served over HTTP on port 81 by start.sh).

  ftp_server.py ROOT            serve ROOT on 127.0.0.1:21 (FTP_PORT, FTP_PASV env to change)
  ftp_server.py --init ROOT     only create the folders and placeholder files, then exit
"""
import os
import sys

# Pairs taken from the Ftp* and Update* accounts in src/app.config.
PAIRS = {
    ("<ftp-user>", "<ftp-password>"),
    ("FTP_USER", "FTP_PASSWORD"),
    ("admin", "PLACEHOLDER_FTP_PASSWORD"),
    ("admin", "FTP_PASSWORD"),
    ("win7", "<password>"),
}


def tiny_pdf():
    """A one-page PDF with correct xref offsets."""
    objs = [
        b"<< /Type /Catalog /Pages 2 0 R >>",
        b"<< /Type /Pages /Kids [3 0 R] /Count 1 >>",
        b"<< /Type /Page /Parent 2 0 R /MediaBox [0 0 200 100] /Contents 4 0 R"
        b" /Resources << /Font << /F1 5 0 R >> >> >>",
        None,
        b"<< /Type /Font /Subtype /Type1 /BaseFont /Helvetica >>",
    ]
    stream = b"BT /F1 12 Tf 20 50 Td (talteNia test file) Tj ET"
    objs[3] = b"<< /Length %d >>\nstream\n%s\nendstream" % (len(stream), stream)
    out = b"%PDF-1.4\n% talteNia stand-in: tiny test PDF\n"
    offsets = []
    for i, body in enumerate(objs, 1):
        offsets.append(len(out))
        out += b"%d 0 obj\n%s\nendobj\n" % (i, body)
    xref = len(out)
    out += b"xref\n0 %d\n0000000000 65535 f \n" % (len(objs) + 1)
    for off in offsets:
        out += b"%010d 00000 n \n" % off
    out += b"trailer\n<< /Size %d /Root 1 0 R >>\nstartxref\n%d\n%%%%EOF\n" % (len(objs) + 1, xref)
    return out


def prepare(root):
    for sub in ("Stock_Filename", "fileupdate", "File"):
        os.makedirs(os.path.join(root, sub), exist_ok=True)
    for folder in ("Stock_Filename", "File"):   # the seed's order files are named 1.pdf too
        pdf = os.path.join(root, folder, "1.pdf")
        if not os.path.exists(pdf):
            with open(pdf, "wb") as f:
                f.write(tiny_pdf())
    exe = os.path.join(root, "fileupdate", "UpdateDipVersion.exe")
    if not os.path.exists(exe):
        with open(exe, "wb") as f:
            f.write(b"talteNia stand-in: placeholder for UpdateDipVersion.exe\n")


def serve(root):
    from pyftpdlib.authorizers import AuthenticationFailed, DummyAuthorizer
    from pyftpdlib.handlers import FTPHandler
    from pyftpdlib.servers import FTPServer

    class PairAuthorizer(DummyAuthorizer):
        """One account per user name, but any of that user's listed passwords is accepted."""

        def validate_authentication(self, username, password, handler):
            if (username, password) not in PAIRS:
                raise AuthenticationFailed("Authentication failed.")

    auth = PairAuthorizer()
    for user in sorted({u for u, _ in PAIRS}):
        auth.add_user(user, "", root, perm="elradfmwMT")

    lo, hi = (int(p) for p in os.environ.get("FTP_PASV", "60000-60019").split("-"))
    handler = FTPHandler
    handler.authorizer = auth
    handler.passive_ports = range(lo, hi + 1)
    handler.banner = "talteNia stand-in FTP ready."
    server = FTPServer(("127.0.0.1", int(os.environ.get("FTP_PORT", "21"))), handler)
    server.serve_forever()


if __name__ == "__main__":
    if len(sys.argv) == 3 and sys.argv[1] == "--init":
        prepare(os.path.abspath(sys.argv[2]))
    elif len(sys.argv) == 2:
        root = os.path.abspath(sys.argv[1])
        prepare(root)
        serve(root)
    else:
        sys.exit(__doc__)
