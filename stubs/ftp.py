#!/usr/bin/python3
"""Stand-in for the update FTP server updates.example: Debian's pyftpdlib on 127.0.0.1:21, which
stubs/run names for that host, with the user and password that Form1 logs in with, serving
$SPI_STUB_DATA/ftp (SoftwareUpdate/SPI/version.txt) read only."""
import logging
import os
from pyftpdlib.authorizers import DummyAuthorizer
from pyftpdlib.handlers import FTPHandler
from pyftpdlib.servers import FTPServer

logging.basicConfig(level=logging.WARNING)
FTPHandler.authorizer = DummyAuthorizer()
FTPHandler.authorizer.add_user("YOUR_FTP_USERNAME", "YOUR_FTP_PASSWORD", os.path.join(os.environ["SPI_STUB_DATA"], "ftp"), perm="elr")
FTPServer(("127.0.0.1", 21), FTPHandler).serve_forever()
