# The e-mail tests' SMTP server on 127.0.0.1: STARTTLS with the given certificate, any login taken
# after it. Each mail received is written to the out file: recipients, subject, attachments, body.
# Usage: python3 SharatDoar.py port cert key out; it serves until its stdin closes.
import email, email.policy, logging, ssl, sys, warnings
from aiosmtpd.controller import Controller
from aiosmtpd.smtp import AuthResult

port, cert, key, out = sys.argv[1:5]
warnings.simplefilter("ignore", DeprecationWarning)
logging.getLogger("mail.log").setLevel(logging.ERROR)


class Kabel:
    async def handle_DATA(self, server, session, envelope):
        msg = email.message_from_bytes(envelope.content, policy=email.policy.default)
        with open(out, "w", encoding="utf-8") as f:
            f.write(",".join(envelope.rcpt_tos) + "\n" + msg["subject"] + "\n")
            f.write(",".join(p.get_filename() for p in msg.iter_attachments()) + "\n")
            f.write(msg.get_body(("plain",)).get_content())
        return "250 OK"


ctx = ssl.create_default_context(ssl.Purpose.CLIENT_AUTH)
ctx.load_cert_chain(cert, key)
# Mono's SmtpClient starts TLS with SslProtocols.Default, that is TLS 1.0 alone.
ctx.minimum_version = ssl.TLSVersion.TLSv1
ctx.set_ciphers("DEFAULT:@SECLEVEL=0")
srv = Controller(Kabel(), hostname="127.0.0.1", port=int(port), tls_context=ctx, require_starttls=True,
                 authenticator=lambda *a: AuthResult(success=True))
srv.start()
print("ready", flush=True)
sys.stdin.read()
srv.stop()
