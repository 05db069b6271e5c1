# Stands in for the vendor's mail server mail.vendor.example:25 (STARTTLS, login host@vendor.example); keeps each mail as <n>.eml.
import asyncio, os, ssl
from aiosmtpd.smtp import SMTP, AuthResult

home = os.path.expanduser("~/.mwst-stubs")
maildir = os.environ.get("MWST_MAIL_DIR") or os.path.join(home, "mail")
os.makedirs(maildir, exist_ok=True)

class Handler:
    async def handle_DATA(self, server, session, envelope):
        name = os.path.join(maildir, "%d.eml" % (len(os.listdir(maildir)) + 1))
        head = "X-MailFrom: %s\r\nX-RcptTo: %s\r\n" % (envelope.mail_from, ", ".join(envelope.rcpt_tos))
        with open(name, "wb") as f:
            f.write(head.encode() + envelope.original_content)
        return "250 OK"

def authenticator(server, session, envelope, mechanism, data):
    return AuthResult(success=data.login == b"host@vendor.example", handled=False)

ctx = ssl.create_default_context(ssl.Purpose.CLIENT_AUTH)
ctx.minimum_version = ssl.TLSVersion.TLSv1
ctx.set_ciphers("DEFAULT:@SECLEVEL=0")
ctx.load_cert_chain(os.path.join(home, "cert.pem"), os.path.join(home, "key.pem"))

async def main():
    server = await asyncio.get_running_loop().create_server(
        lambda: SMTP(Handler(), hostname="mail.vendor.example", tls_context=ctx,
                     require_starttls=True, authenticator=authenticator), "127.0.0.1", 25)
    await server.serve_forever()

asyncio.run(main())
