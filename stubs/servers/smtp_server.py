#!/usr/bin/python3
"""talteNia stand-in: local SMTP submission server (aiosmtpd) replacing smtp.gmail.com:587.

STARTTLS with the given certificate, then AUTH LOGIN/PLAIN (only after STARTTLS) for the
account src/XtraAddEdit.Status.vb uses (SmtpPassword in src/app.config). Every accepted message
is saved as MAILDIR/<time>-<n>.eml.

  smtp_server.py CERT KEY MAILDIR      (SMTP_PORT env to change 587)
"""
import os
import sys
import time
import ssl
import itertools

from aiosmtpd.controller import Controller
from aiosmtpd.smtp import AuthResult

ACCOUNTS = {("alerts@agency.example", "<SMTP_PASSWORD>")}


def authenticator(server, session, envelope, mechanism, auth_data):
    try:
        pair = (auth_data.login.decode("utf-8"), auth_data.password.decode("utf-8"))
    except Exception:
        return AuthResult(success=False, handled=False)
    return AuthResult(success=pair in ACCOUNTS, handled=False)  # handled=False: server sends 535


class SaveHandler:
    def __init__(self, maildir):
        self.maildir = maildir
        self.counter = itertools.count(1)

    async def handle_DATA(self, server, session, envelope):
        name = "%s-%04d.eml" % (time.strftime("%Y%m%d-%H%M%S"), next(self.counter))
        head = "X-Envelope-From: %s\r\nX-Envelope-To: %s\r\n" % (
            envelope.mail_from, ", ".join(envelope.rcpt_tos))
        with open(os.path.join(self.maildir, name), "wb") as f:
            f.write(head.encode("utf-8") + envelope.original_content)
        tls = server.transport.get_extra_info("ssl_object")
        print("saved", name, tls.version() if tls else "no TLS", flush=True)
        return "250 Message accepted for delivery"


def main():
    if len(sys.argv) != 4:
        sys.exit(__doc__)
    cert, key, maildir = sys.argv[1:]
    os.makedirs(maildir, exist_ok=True)
    ctx = ssl.create_default_context(ssl.Purpose.CLIENT_AUTH)
    ctx.load_cert_chain(cert, key)
    # Mono's SslStream (used by System.Net.Mail on Linux) offers only signature algorithms that
    # OpenSSL 3's default security level refuses; accept them, as Gmail's servers do.
    ctx.minimum_version = ssl.TLSVersion.TLSv1
    ctx.set_ciphers("DEFAULT:@SECLEVEL=0")
    controller = Controller(
        SaveHandler(maildir),
        hostname="127.0.0.1",
        port=int(os.environ.get("SMTP_PORT", "587")),
        server_hostname="localhost",
        tls_context=ctx,
        require_starttls=True,
        authenticator=authenticator,
        auth_require_tls=True,
        decode_data=False,
    )
    controller.start()
    print("SMTP stand-in listening on 127.0.0.1:%d" % controller.port, flush=True)
    try:
        while True:
            time.sleep(3600)
    finally:
        controller.stop()


if __name__ == "__main__":
    main()
