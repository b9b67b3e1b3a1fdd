"""The patient file store over FTP: pyftpdlib on 127.0.0.1 with one user, whose sessions start in
binary mode, so that a SIZE probe sent without TYPE I is answered, as other FTP servers do.

Usage: ftp_server.py DIR PORT USER PASSWORD
"""
import sys

from pyftpdlib.authorizers import DummyAuthorizer
from pyftpdlib.handlers import FTPHandler
from pyftpdlib.servers import FTPServer


class BinaryHandler(FTPHandler):
    def __init__(self, *args, **kwargs):
        FTPHandler.__init__(self, *args, **kwargs)
        self._current_type = 'i'


folder, port, user, password = sys.argv[1:5]
BinaryHandler.authorizer = DummyAuthorizer()
BinaryHandler.authorizer.add_user(user, password, folder)
FTPServer(('127.0.0.1', int(port)), BinaryHandler).serve_forever()
