# Stand-in for the SMTP server the e-mail panel sends through (smtp.office365.com:587), for runs
# and tests on this machine; a hosts entry points that name at 127.0.0.1. It offers STARTTLS with
# a throwaway self-signed certificate made at start, requires AUTH with the given login, and writes
# each accepted message as a .eml file into the given folder.
#   python3 smtp_standin.py --folder DIR --user USER --password PASSWORD [--port 587]
import argparse, os, ssl, subprocess, tempfile, time
from aiosmtpd.controller import Controller
from aiosmtpd.smtp import AuthResult, LoginPassword


class SaveMessages:
    def __init__(self, folder):
        self.folder = folder

    async def handle_DATA(self, server, session, envelope):
        path = os.path.join(self.folder, '%d.eml' % time.time_ns())
        with open(path, 'wb') as f:
            f.write(envelope.original_content)
        print('MAIL from %s to %s saved as %s' % (envelope.mail_from, ', '.join(envelope.rcpt_tos), path), flush=True)
        return '250 Message accepted'


def main():
    parser = argparse.ArgumentParser(description='SMTP stand-in')
    parser.add_argument('--folder', required=True)
    parser.add_argument('--user', required=True)
    parser.add_argument('--password', required=True)
    parser.add_argument('--port', type=int, default=587)
    args = parser.parse_args()
    os.makedirs(args.folder, exist_ok=True)

    certs = tempfile.mkdtemp()
    cert, key = os.path.join(certs, 'cert.pem'), os.path.join(certs, 'key.pem')
    subprocess.run(['openssl', 'req', '-x509', '-newkey', 'rsa:2048', '-nodes', '-days', '1', '-subj',
                    '/CN=smtp.office365.com', '-keyout', key, '-out', cert], check=True, capture_output=True)
    context = ssl.create_default_context(ssl.Purpose.CLIENT_AUTH)
    context.load_cert_chain(cert, key)
    # Mono's TLS client offers only older signature algorithms, which OpenSSL's default level refuses.
    context.set_ciphers('DEFAULT:@SECLEVEL=0')

    def authenticate(server, session, envelope, mechanism, auth_data):
        ok = (isinstance(auth_data, LoginPassword) and auth_data.login.decode() == args.user
              and auth_data.password.decode() == args.password)
        return AuthResult(success=ok)

    controller = Controller(SaveMessages(args.folder), hostname='127.0.0.1', port=args.port, tls_context=context,
                            require_starttls=True, auth_required=True, authenticator=authenticate)
    controller.start()
    print('SMTP stand-in on 127.0.0.1:%d, saving to %s' % (args.port, args.folder), flush=True)
    try:
        while True:
            time.sleep(3600)
    finally:
        controller.stop()


if __name__ == '__main__':
    main()
