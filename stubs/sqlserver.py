#!/usr/bin/env python3
"""Stand-in for SQL Server: a small TDS 7.4 server on 127.0.0.1:1433 for Mono's SqlClient.

Not SQL Server. Each statement runs for real on SQLite; the database is made from the
project's schema (src/Database/DravoVex.sql) the first time the file is opened, and each
column comes back in the type that schema declares. It answers PRELOGIN (no encryption),
LOGIN7 (any credentials), SQL batches and RPC calls to sp_executesql with parameters.
Usage: python3 stubs/sqlserver.py [--db FILE] [--port N]
"""
import argparse
import datetime
import os
import re
import socketserver
import sqlite3
import struct

SCHEMA = os.path.join(os.path.dirname(os.path.abspath(__file__)), '..', 'src', 'Database', 'DravoVex.sql')
DATE_BASE = datetime.date(1, 1, 1)
COLLATION = b'\x09\x04\xd0\x00\x34'
COLUMN_TYPES = {}  # lower-case column name -> (type name, length) from the schema


def read_schema():
    text = re.sub(r'--[^\n]*', '', open(SCHEMA, encoding='utf-8').read())
    for table in re.finditer(r'CREATE TABLE \w+ \((.*?)\n\);', text, re.S):
        for name, kind, size in re.findall(r'^\s*(\w+) (\w+)(?:\((\w+)\))?', table.group(1), re.M):
            COLUMN_TYPES[name.lower()] = (kind.lower(), size.lower())
    # what SQLite lacks: an identity column is its INTEGER PRIMARY KEY, and (max) has no meaning
    text = re.sub(r'int IDENTITY\(1,1\) NOT NULL PRIMARY KEY', 'INTEGER PRIMARY KEY', text)
    # as in SQL Server, a value longer than its nvarchar(N) column is refused, not kept
    text = re.sub(r'(\w+) nvarchar\((\d+)\)', r'\1 nvarchar(\2) CHECK (length(\1) <= \2)', text)
    return text.replace('(max)', '')


def open_database(path, schema):
    new = not os.path.exists(path)
    db = sqlite3.connect(path, isolation_level=None, timeout=10)
    if new:
        db.executescript(schema)
    return db


def split_statements(sql):
    """Splits a batch on ';' outside quotes and brackets."""
    parts, current, quote = [], '', None
    for ch in sql:
        if quote:
            if ch == quote:
                quote = None
        elif ch in "'\"":
            quote = ch
        elif ch == '[':
            quote = ']'
        elif ch == ';':
            parts.append(current)
            current = ''
            continue
        current += ch
    parts.append(current)
    return [p.strip() for p in parts if p.strip()]


def translate(statement):
    return re.sub(r'SCOPE_IDENTITY\(\)', 'last_insert_rowid()', statement, flags=re.I)


# ---- reading requests ----

class Reader:
    def __init__(self, data, pos=0):
        self.data, self.pos = data, pos

    def take(self, n):
        chunk = self.data[self.pos:self.pos + n]
        self.pos += n
        return chunk

    def unpack(self, fmt):
        return struct.unpack('<' + fmt, self.take(struct.calcsize('<' + fmt)))[0]

    def b_varchar(self):
        return self.take(2 * self.unpack('B')).decode('utf-16-le')

    def skip_all_headers(self):
        length = self.unpack('I')
        self.pos += length - 4

    def param_value(self):
        kind = self.unpack('B')
        if kind in (0xE7, 0xEF, 0xA7, 0xAF):  # nvarchar, nchar, varchar, char
            size = self.unpack('H')
            self.take(5)
            encoding = 'utf-16-le' if kind in (0xE7, 0xEF) else 'latin-1'
            if size == 0xFFFF:  # (max): chunked
                if self.unpack('Q') == 0xFFFFFFFFFFFFFFFF:
                    return None
                raw = b''
                while True:
                    n = self.unpack('I')
                    if n == 0:
                        return raw.decode(encoding)
                    raw += self.take(n)
            n = self.unpack('H')
            return None if n == 0xFFFF else self.take(n).decode(encoding)
        if kind in (0x26, 0x68):  # intn, bitn
            self.take(1)
            n = self.unpack('B')
            return int.from_bytes(self.take(n), 'little', signed=True) if n else None
        if kind == 0x28:  # date
            n = self.unpack('B')
            return (DATE_BASE + datetime.timedelta(days=int.from_bytes(self.take(3), 'little'))).isoformat() if n else None
        if kind == 0x6F:  # datetime
            self.take(1)
            n = self.unpack('B')
            if not n:
                return None
            days, ticks = struct.unpack('<iI', self.take(8))
            moment = datetime.datetime(1900, 1, 1) + datetime.timedelta(days=days, seconds=ticks / 300)
            return moment.isoformat(sep=' ')
        raise ValueError('parameter type 0x%02X is not served' % kind)


def parse_rpc(data):
    r = Reader(data)
    r.skip_all_headers()
    if r.unpack('H') == 0xFFFF:
        r.take(2)  # procedure id: sp_executesql
    else:
        r.pos -= 2
        r.b_varchar()
    r.take(2)
    values = []
    while r.pos < len(data):
        name = r.b_varchar()
        r.take(1)
        values.append((name, r.param_value()))
    statement = values[0][1]
    return statement, {name.lstrip('@'): value for name, value in values[2:]}


# ---- writing responses ----

def us_varchar(text):
    return struct.pack('<H', len(text)) + text.encode('utf-16-le')


def b_varchar(text):
    return struct.pack('<B', len(text)) + text.encode('utf-16-le')


def done(token, status, command, count):
    return struct.pack('<BHHQ', token, status, command, count)


def column_type(name, values):
    kind, size = COLUMN_TYPES.get(name.lower(), (None, ''))
    if kind is None:
        sample = next((v for v in values if v is not None), '')
        kind = 'int' if isinstance(sample, int) else 'nvarchar'
        size = '4000'
    return kind, size


def type_info(kind, size):
    if kind == 'int':
        return b'\x26\x04'
    if kind == 'date':
        return b'\x28'
    return b'\xE7' + struct.pack('<H', 0xFFFF if size == 'max' else 2 * int(size)) + COLLATION


def encode_value(kind, size, value):
    if kind == 'int':
        return b'\x00' if value is None else b'\x04' + struct.pack('<i', int(value))
    if kind == 'date':
        if value is None:
            return b'\x00'
        days = (datetime.date.fromisoformat(str(value)[:10]) - DATE_BASE).days
        return b'\x03' + days.to_bytes(3, 'little')
    raw = None if value is None else str(value).encode('utf-16-le')
    if size == 'max':
        if raw is None:
            return b'\xff' * 8
        return struct.pack('<QI', len(raw), len(raw)) + raw + b'\x00\x00\x00\x00' if raw else struct.pack('<QI', 0, 0)
    return b'\xff\xff' if raw is None else struct.pack('<H', len(raw)) + raw


def result_set(cursor, rows):
    names = [d[0] for d in cursor.description]
    kinds = [column_type(n, [r[i] for r in rows]) for i, n in enumerate(names)]
    out = struct.pack('<BH', 0x81, len(names))
    for name, (kind, size) in zip(names, kinds):
        out += struct.pack('<IH', 0, 0x0001) + type_info(kind, size) + b_varchar(name)
    for row in rows:
        out += b'\xD1' + b''.join(encode_value(k, s, v) for (k, s), v in zip(kinds, row))
    return out


def error(message):
    body = struct.pack('<IBB', 50000, 1, 16) + us_varchar(message) + b_varchar('sqlserver-stub') + b_varchar('') + struct.pack('<I', 1)
    return struct.pack('<BH', 0xAA, len(body)) + body + done(0xFD, 0x02, 0, 0)


COMMANDS = {'select': 0xC1, 'insert': 0xC3, 'delete': 0xC4, 'update': 0xC5}


def run(db, sql, params, rpc):
    """Runs each statement of the batch and returns the reply's tokens."""
    out = b''
    try:
        statements = split_statements(sql)
        for i, statement in enumerate(statements):
            cursor = db.execute(translate(statement), params)
            command = COMMANDS.get(statement.split(None, 1)[0].lower(), 0xC1)
            if cursor.description:
                rows = cursor.fetchall()
                out += result_set(cursor, rows)
                count = len(rows)
            else:
                count = max(cursor.rowcount, 0)
            last = i == len(statements) - 1
            if rpc:
                out += done(0xFF, 0x11, command, count)
            else:
                out += done(0xFD, 0x10 if last else 0x11, command, count)
        if rpc:
            out += done(0xFE, 0x00, 0xE0, 0)
        elif not statements:
            out += done(0xFD, 0x00, 0, 0)
    except Exception as ex:  # the client raises it as a SqlException
        out = error(str(ex))
    return out


# ---- the connection ----

def prelogin_reply():
    options = [(0x00, b'\x0e\x00\x00\x00\x00\x00'), (0x01, b'\x02'), (0x02, b'\x00'), (0x03, b''), (0x04, b'\x00')]
    offset = 5 * len(options) + 1
    head, body = b'', b''
    for token, value in options:
        head += struct.pack('>BHH', token, offset + len(body), len(value))
        body += value
    return head + b'\xff' + body


def login_reply():
    ack = struct.pack('<B', 1) + b'\x74\x00\x00\x04' + b_varchar('sqlserver-stub') + b'\x0e\x00\x00\x00'
    env = struct.pack('<B', 7) + struct.pack('<B', 5) + COLLATION + b'\x00'
    return (struct.pack('<BH', 0xAD, len(ack)) + ack + struct.pack('<BH', 0xE3, len(env)) + env
            + done(0xFD, 0x00, 0, 0))


class Handler(socketserver.BaseRequestHandler):
    def receive(self, n):
        data = b''
        while len(data) < n:
            chunk = self.request.recv(n - len(data))
            if not chunk:
                raise EOFError
            data += chunk
        return data

    def read_message(self):
        kind, body = None, b''
        while True:
            kind, status, length = struct.unpack('>BBH', self.receive(8)[:4])
            body += self.receive(length - 8)
            if status & 0x01:
                return kind, body

    def send(self, payload):
        size = 4096 - 8
        chunks = [payload[i:i + size] for i in range(0, len(payload), size)] or [b'']
        for i, chunk in enumerate(chunks):
            status = 0x01 if i == len(chunks) - 1 else 0x00
            self.request.sendall(struct.pack('>BBHHBB', 0x04, status, len(chunk) + 8, 0, i + 1, 0) + chunk)

    def handle(self):
        db = open_database(self.server.db_path, self.server.schema)
        try:
            while True:
                kind, body = self.read_message()
                if kind == 0x12:
                    self.send(prelogin_reply())
                elif kind == 0x10:
                    self.send(login_reply())
                elif kind == 0x01:
                    r = Reader(body)
                    r.skip_all_headers()
                    self.send(run(db, body[r.pos:].decode('utf-16-le'), {}, False))
                elif kind == 0x03:
                    try:
                        sql, params = parse_rpc(body)
                    except Exception as ex:
                        self.send(error(str(ex)))
                        continue
                    self.send(run(db, sql, params, True))
                elif kind == 0x06:
                    self.send(done(0xFD, 0x20, 0, 0))
        except (EOFError, ConnectionError):
            pass
        finally:
            db.close()


class Server(socketserver.ThreadingTCPServer):
    allow_reuse_address = True
    daemon_threads = True


if __name__ == '__main__':
    parser = argparse.ArgumentParser(description=__doc__.splitlines()[0])
    parser.add_argument('--db', default=os.path.join(os.path.dirname(os.path.abspath(__file__)), 'dravovex.db'))
    parser.add_argument('--port', type=int, default=1433)
    args = parser.parse_args()
    with Server(('127.0.0.1', args.port), Handler) as server:
        server.db_path = args.db
        server.schema = read_schema()
        print('sqlserver stand-in on 127.0.0.1:%d, database %s' % (args.port, args.db), flush=True)
        server.serve_forever()
