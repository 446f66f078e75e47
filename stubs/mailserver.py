"""Stand-in for the mail server that the e-mail alert sends through (smtp. + the From domain).

An SMTP server on loopback port 587 that offers STARTTLS and, once under TLS, AUTH: any login is
taken. Each message it receives is kept in the mail folder as a text file that a user can read:
the login that sent it, the headers From, To, Subject and Date, and the text, all decoded.

Usage: python3 mailserver.py CERTIFICATE KEY MAIL_FOLDER
"""
import email
import email.policy
import logging
import os
import ssl
import sys
import time

from aiosmtpd.controller import Controller
from aiosmtpd.smtp import AuthResult


class Keep:
    def __init__(self, folder):
        self.folder = folder

    async def handle_DATA(self, server, session, envelope):
        message = email.message_from_bytes(envelope.original_content, policy=email.policy.default)
        text = f"Login: {session.auth_data.login.decode() if session.auth_data else ''}\n"
        text += "".join(f"{name}: {message[name]}\n" for name in ("From", "To", "Subject", "Date"))
        text += "\n" + message.get_content()
        path = os.path.join(self.folder, f"{time.time_ns()}.txt")
        with open(path + ".part", "w", encoding="utf-8") as f:
            f.write(text)
        os.replace(path + ".part", path)
        return "250 Message accepted"


def any_login(server, session, envelope, mechanism, auth_data):
    return AuthResult(success=True, auth_data=auth_data)


if __name__ == "__main__":
    certificate, key, folder = sys.argv[1:4]
    os.makedirs(folder, exist_ok=True)
    logging.getLogger("mail.log").setLevel(logging.ERROR)
    tls = ssl.SSLContext(ssl.PROTOCOL_TLS_SERVER)
    tls.load_cert_chain(certificate, key)
    # Mono's TLS client signs with older algorithms than OpenSSL's default level allows.
    tls.set_ciphers("DEFAULT:@SECLEVEL=0")
    server = Controller(Keep(folder), hostname="127.0.0.1", port=587, tls_context=tls,
                        authenticator=any_login, auth_require_tls=True)
    server.start()
    try:
        while True:
            time.sleep(3600)
    finally:
        server.stop()
