"""Stand-in for the SMTP server that HRReq sends its requests through; not a real mail server.

Listens on localhost port 587 and offers STARTTLS with a self-signed certificate for localhost,
made at start and handed to Mono's trust store with cert-sync --user. AUTH is required and only
the user and password given on the command line are accepted (535 otherwise). Each message it
accepts is written, behind X-Envelope-From and X-Envelope-To lines holding its envelope, to a
file of its own in the mail folder, and a line on standard output tells of it.

Run it with Debian's python3-aiosmtpd, as a user that may listen on port 587:
    /usr/bin/python3 stubs/smtpserver.py USER PASSWORD MAILFOLDER
"""
import os
import ssl
import subprocess
import sys
import tempfile
import time
import warnings

from aiosmtpd.controller import Controller
from aiosmtpd.smtp import AuthResult

# TLS 1.0, which Mono needs, warns at every start.
warnings.simplefilter("ignore", DeprecationWarning)

user, password, folder = sys.argv[1:4]
os.makedirs(folder, exist_ok=True)
certfolder = tempfile.mkdtemp()
cert, key = os.path.join(certfolder, "cert.pem"), os.path.join(certfolder, "key.pem")
# Mono's store files certificates by subject and keeps the first of a subject: a new subject at
# every start lets the new certificate in at once.
subprocess.run(["openssl", "req", "-x509", "-newkey", "rsa:2048", "-nodes", "-days", "1",
                "-subj", "/CN=localhost/O=HRReq stand-in %d" % time.time_ns(), "-addext", "subjectAltName=DNS:localhost",
                "-keyout", key, "-out", cert], check=True, capture_output=True)
subprocess.run(["cert-sync", "--user", cert], check=True, capture_output=True)

# Mono's SmtpClient offers TLS 1.0 only after STARTTLS, which OpenSSL 3 refuses by default.
context = ssl.SSLContext(ssl.PROTOCOL_TLS_SERVER)
context.minimum_version = ssl.TLSVersion.TLSv1
context.set_ciphers("DEFAULT:@SECLEVEL=0")
context.load_cert_chain(cert, key)


def authenticator(server, session, envelope, mechanism, auth_data):
    # handled=False lets aiosmtpd answer 235, or 535 on a wrong user or password.
    return AuthResult(success=auth_data.login == user.encode() and auth_data.password == password.encode(),
                      handled=False)


class Handler:
    async def handle_DATA(self, server, session, envelope):
        recipients = ", ".join(envelope.rcpt_tos)
        name = os.path.join(folder, "%d.eml" % time.time_ns())
        with open(name, "wb") as message:
            message.write(("X-Envelope-From: %s\r\nX-Envelope-To: %s\r\n" % (envelope.mail_from, recipients)).encode())
            message.write(envelope.original_content)
        print("message from %s to %s: %s" % (envelope.mail_from, recipients, name), flush=True)
        return "250 OK"


controller = Controller(Handler(), hostname="localhost", port=587, tls_context=context, require_starttls=True,
                        auth_required=True, authenticator=authenticator)
controller.start()
print("listening on localhost port 587", flush=True)
try:
    while True:
        time.sleep(3600)
except KeyboardInterrupt:
    pass
finally:
    controller.stop()
