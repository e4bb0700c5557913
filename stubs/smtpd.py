"""Stand-in for the SMTP server that suggest mails through, on Debian's python3-aiosmtpd.

Listens on 127.0.0.1:25, offers STARTTLS with the given certificate, takes AUTH only with the user
and password it is started with, and writes each message it receives to a Maildir folder.
Usage: /usr/bin/python3 smtpd.py CERT KEY USER PASSWORD MAILDIR
"""
import ssl
import sys
import threading

from aiosmtpd.controller import Controller
from aiosmtpd.handlers import Mailbox
from aiosmtpd.smtp import AuthResult

cert, key, user, password, maildir = sys.argv[1:6]
context = ssl.create_default_context(ssl.Purpose.CLIENT_AUTH)
context.set_ciphers("DEFAULT:@SECLEVEL=0")  # Mono's TLS client fails the handshake above level 0
context.load_cert_chain(cert, key)


def authenticate(server, session, envelope, mechanism, auth_data):
    return AuthResult(success=auth_data.login.decode() == user and auth_data.password.decode() == password)


Controller(Mailbox(maildir), hostname="127.0.0.1", port=25, tls_context=context, require_starttls=True,
           authenticator=authenticate, auth_require_tls=True).start()
threading.Event().wait()
