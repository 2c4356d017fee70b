# Local FTP server for the FTP client example (frmFTP), reached as ftpserver.example through a
# hosts entry for 127.0.0.1. It is Debian's pyftpdlib serving the given folder to one user.
#   python3 ftp_server.py --root DIR --user USER --password PASSWORD [--port 21]
import argparse, os
from pyftpdlib.authorizers import DummyAuthorizer
from pyftpdlib.handlers import FTPHandler
from pyftpdlib.servers import FTPServer

parser = argparse.ArgumentParser(description='local FTP server')
parser.add_argument('--root', required=True)
parser.add_argument('--user', required=True)
parser.add_argument('--password', required=True)
parser.add_argument('--port', type=int, default=21)
args = parser.parse_args()
os.makedirs(args.root, exist_ok=True)
authorizer = DummyAuthorizer()
authorizer.add_user(args.user, args.password, args.root, perm='elradfmwMT')
FTPHandler.authorizer = authorizer
FTPServer(('127.0.0.1', args.port), FTPHandler).serve_forever()
