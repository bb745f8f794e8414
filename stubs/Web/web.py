# Stand-in for the outside web services (IEPS rates, receiving service of the volumetric files, the support site's posts) and for the SMTP server.
"""HTTP: the proxy target of http_proxy=http://127.0.0.1:18080 (any host, routed by what is asked; an
HTTPS request comes as CONNECT and is answered in TLS with the certificate web.sh makes, .run/web-cert.pem):
  GET  .../getIEPS.php   -> the rates JSON of data/ieps.txt
  GET  .../actualizador.exe -> the update installer's stand-in (actualizador.cs, built by web.sh)
  POST with a file field -> an upload of a volumetric file: checks user/password (data/portal.txt) and that
                            the file is a well-formed zip holding an .XML, stores it under .run/web/uploads/
                            and answers "code|message" (1 accepted, 2 wrong user or password, 3 not a zip,
                            4 no XML in the zip, 5 XML not well-formed)
  POST without a file    -> stored as JSON under .run/web/posts/, answers "OK"
SMTP on 127.0.0.1:2525: every mail is stored as a file under .run/mail/."""
import cgi, io, json, os, socketserver, ssl, sys, threading, time, zipfile
from xml.etree import ElementTree
from http.server import BaseHTTPRequestHandler, ThreadingHTTPServer
from urllib.parse import urlsplit

HERE = os.path.dirname(os.path.abspath(__file__))
RUN = os.environ.get('RUN_DIR', os.path.join(HERE, '..', '..', '.run'))
counter = 0
lock = threading.Lock()


def store(folder, suffix, data):
    global counter
    path = os.path.join(RUN, folder)
    os.makedirs(path, exist_ok=True)
    with lock:
        counter += 1
        name = os.path.join(path, '%s-%04d%s' % (time.strftime('%Y%m%d%H%M%S'), counter, suffix))
    with open(name, 'wb') as f:
        f.write(data)
    return name


def datafile(name):
    with open(os.path.join(HERE, 'data', name), encoding='utf-8') as f:
        return [l for l in f if l.strip() and not l.startswith('#')]


class Web(BaseHTTPRequestHandler):
    def do_CONNECT(self):
        self.send_response(200, 'Connection established')
        self.end_headers()
        self.connection = TLS.wrap_socket(self.connection, server_side=True)
        self.rfile = self.connection.makefile('rb')
        self.wfile = socketserver._SocketWriter(self.connection)
        self.close_connection = False

    def answer(self, code, text, ctype='text/plain; charset=utf-8'):
        body = text.encode('utf-8')
        self.send_response(code)
        self.send_header('Content-Type', ctype)
        self.send_header('Content-Length', str(len(body)))
        self.end_headers()
        self.wfile.write(body)

    def do_GET(self):
        if urlsplit(self.path).path.endswith('getIEPS.php'):
            return self.answer(200, ''.join(datafile('ieps.txt')), 'application/json')
        if urlsplit(self.path).path.endswith('/actualizador.exe'):
            with open(os.path.join(RUN, 'actualizador.exe'), 'rb') as f:
                body = f.read()
            self.send_response(200)
            self.send_header('Content-Type', 'application/octet-stream')
            self.send_header('Content-Length', str(len(body)))
            self.end_headers()
            return self.wfile.write(body)
        self.answer(404, 'no encontrado')

    def do_POST(self):
        form = cgi.FieldStorage(fp=self.rfile, headers=self.headers, keep_blank_values=True,
                                environ={'REQUEST_METHOD': 'POST', 'CONTENT_TYPE': self.headers['Content-Type']})
        names = dict.fromkeys(item.name for item in form.list)  # in the order posted
        fields = {k: form[k].value for k in names if not form[k].filename}
        files = [form[k] for k in names if form[k].filename]
        if not files:
            store('web/posts', '.json', json.dumps({'url': self.path, 'fields': fields}).encode())
            return self.answer(200, 'OK')
        self.answer(200, self.upload(fields, files[0].filename, files[0].value))

    def upload(self, fields, filename, data):
        portal = dict(l.strip().split('=', 1) for l in datafile('portal.txt'))
        if fields.get('usuario') != portal['usuario'] or fields.get('password') != portal['password']:
            return '2|Usuario o contrasena incorrectos'
        try:
            archive = zipfile.ZipFile(io.BytesIO(data))
            xml = [n for n in archive.namelist() if n.upper().endswith('.XML')]
            if not xml:
                return '4|El archivo %s no contiene el XML' % filename
            ElementTree.fromstring(archive.read(xml[0]))
        except zipfile.BadZipFile:
            return '3|El archivo %s no es un ZIP valido' % filename
        except ElementTree.ParseError as e:
            return '5|El XML de %s no esta bien formado: %s' % (filename, e)
        path = os.path.join(RUN, 'web', 'uploads')
        os.makedirs(path, exist_ok=True)
        with open(os.path.join(path, filename), 'wb') as f:
            f.write(data)
        store('web/posts', '.json', json.dumps({'url': self.path, 'fields': fields, 'file': filename}).encode())
        return '1|Archivo %s recibido con %s' % (filename, xml[0])

    def log_message(self, *args):
        sys.stderr.write('web: ' + (args[0] % args[1:]) + '\n')


class Smtp(socketserver.StreamRequestHandler):
    def reply(self, line):
        self.wfile.write((line + '\r\n').encode())

    def handle(self):
        self.reply('220 localhost SMTP stand-in')
        sender, rcpts = '', []
        while True:
            line = self.rfile.readline()
            if not line:
                return
            cmd = line.decode('utf-8', 'replace').strip()
            verb = cmd[:4].upper()
            if verb in ('EHLO', 'HELO'):
                self.reply('250 localhost')
            elif verb == 'MAIL':
                sender, rcpts = cmd[10:].strip(), []
                self.reply('250 OK')
            elif verb == 'RCPT':
                rcpts.append(cmd[8:].strip())
                self.reply('250 OK')
            elif verb == 'DATA':
                self.reply('354 End data with <CR><LF>.<CR><LF>')
                lines = []
                while True:
                    l = self.rfile.readline()
                    if not l or l.rstrip(b'\r\n') == b'.':
                        break
                    lines.append(l[1:] if l.startswith(b'..') else l)
                head = ('X-Envelope-From: %s\r\nX-Envelope-To: %s\r\n' % (sender, ', '.join(rcpts))).encode()
                store('mail', '.eml', head + b''.join(lines))
                self.reply('250 OK stored')
            elif verb == 'QUIT':
                self.reply('221 Bye')
                return
            else:
                self.reply('250 OK')


class SmtpServer(socketserver.ThreadingTCPServer):
    allow_reuse_address = True
    daemon_threads = True


if __name__ == '__main__':
    ThreadingHTTPServer.allow_reuse_address = True
    TLS = ssl.SSLContext(ssl.PROTOCOL_TLS_SERVER)
    TLS.load_cert_chain(os.path.join(RUN, 'web-cert.pem'), os.path.join(RUN, 'web-key.pem'))
    web = ThreadingHTTPServer(('127.0.0.1', 18080), Web)
    smtp = SmtpServer(('127.0.0.1', 2525), Smtp)
    threading.Thread(target=smtp.serve_forever, daemon=True).start()
    print('web stand-in on 127.0.0.1:18080, SMTP sink on 127.0.0.1:2525', flush=True)
    web.serve_forever()
