#!/usr/bin/env python3
"""Stand-in for SQL Server: a small TDS 7.4 server that hands each statement on to PostgreSQL.

It lets Populate read a "SQL Server" database through SQLDataSchema on machines where no SQL Server
runs. Written from SQLDataSchema's calls and the TDS protocol documentation; it speaks only what
SqlClient sends for those calls: PRELOGIN (encryption not supported, so no TLS), LOGIN7, SQL
batches, RPC sp_executesql with its parameters, result sets, row counts, and errors as TDS error
tokens. The login's user name and password go to PostgreSQL, which accepts or refuses them; a SQL
Server database is the PostgreSQL database of the same name. Of T-SQL it translates [names], TOP n,
@parameters and nvarchar, and it reads SQL Server's catalog from the session views of catalog.sql.

    python3 tds_server.py --port 1433 [--host 127.0.0.1] [--pghost 127.0.0.1] [--pgport 5432]
"""
import argparse
import datetime
import os
import re
import socketserver
import struct
import sys
import uuid

import psycopg2

CATALOG = open(os.path.join(os.path.dirname(os.path.abspath(__file__)), "catalog.sql")).read()

SQL_BATCH, RPC, REPLY, ATTENTION, LOGIN7, PRELOGIN = 0x01, 0x03, 0x04, 0x06, 0x10, 0x12
SP_EXECUTESQL = 10
COLLATION = bytes([0x09, 0x04, 0xD0, 0x00, 0x34])  # Latin1_General_CI_AS
DONE, DONEPROC, DONEINPROC = 0xFD, 0xFE, 0xFF
DONE_MORE, DONE_ERROR, DONE_COUNT, DONE_ATTN = 0x01, 0x02, 0x10, 0x20
PG = {"host": "127.0.0.1", "port": 5432}


class TdsError(Exception):
    def __init__(self, number, message, severity=16):
        super().__init__(message)
        self.number, self.severity = number, severity


def b_varchar(text):
    return bytes([len(text)]) + text.encode("utf-16-le")


def us_varchar(text):
    return struct.pack("<H", len(text)) + text.encode("utf-16-le")


def done(token, status, rows=0):
    return struct.pack("<BHHQ", token, status, 0xC1, rows)


def error(number, message, severity=16):
    body = struct.pack("<IBB", number, 1, severity) + us_varchar(message) + b_varchar("stand-in") + b_varchar("") + struct.pack("<I", 1)
    return b"\xAA" + struct.pack("<H", len(body)) + body


def env_change(kind, new, old):
    body = bytes([kind]) + new + old
    return b"\xE3" + struct.pack("<H", len(body)) + body


# ---- reading what the client sends ----

def read_plp(data, pos):
    total = struct.unpack_from("<Q", data, pos)[0]
    pos += 8
    if total == 0xFFFFFFFFFFFFFFFF:
        return None, pos
    value = b""
    while True:
        size = struct.unpack_from("<I", data, pos)[0]
        pos += 4
        if size == 0:
            return value, pos
        value += data[pos:pos + size]
        pos += size


def read_value(data, pos):
    """One parameter's TYPE_INFO and value: SqlClient sends strings as nvarchar."""
    kind = data[pos]
    if kind not in (0xE7, 0xEF):
        raise TdsError(8016, "The stand-in takes no parameters of TDS type 0x%02X" % kind)
    size = struct.unpack_from("<H", data, pos + 1)[0]
    pos += 8  # type, max length and collation
    if size == 0xFFFF:
        raw, pos = read_plp(data, pos)
    else:
        length = struct.unpack_from("<H", data, pos)[0]
        raw = None if length == 0xFFFF else data[pos + 2:pos + 2 + length]
        pos += 2 + (0 if raw is None else length)
    return (None if raw is None else raw.decode("utf-16-le")), pos


def skip_headers(data):
    return struct.unpack_from("<I", data, 0)[0]  # ALL_HEADERS: its total length comes first


def read_rpc(data):
    """The statement and the named values of an sp_executesql call."""
    pos = skip_headers(data)
    if struct.unpack_from("<HH", data, pos) != (0xFFFF, SP_EXECUTESQL):
        raise TdsError(2812, "The stand-in runs no stored procedure but sp_executesql.")
    pos += 6  # procedure id and option flags
    values = []
    while pos < len(data):
        length = data[pos]
        name = data[pos + 1:pos + 1 + 2 * length].decode("utf-16-le")
        pos += 2 + 2 * length  # name and status flags
        value, pos = read_value(data, pos)
        values.append((name, value))
    if not values:
        raise TdsError(201, "Procedure or function 'sp_executesql' expects parameter '@statement'.")
    return values[0][1], {name.lstrip("@"): value for name, value in values[2:]}


# ---- T-SQL to PostgreSQL ----

LITERAL = re.compile(r"('(?:[^']|'')*')")


def translate(sql):
    parts = LITERAL.split(sql)
    for i in range(0, len(parts), 2):
        part = parts[i].replace("%", "%%")
        part = re.sub(r"\[((?:[^\]]|\]\])*)\]", lambda m: '"' + m.group(1).replace("]]", "]").replace('"', '""') + '"', part)
        part = re.sub(r"@(\w+)", r"%(\1)s", part)
        part = re.sub(r"\b(information_schema|sys)\.(\w+)", lambda m: "pg_temp.%s_%s" % (m.group(1).lower(), m.group(2).lower()), part, flags=re.I)
        part = re.sub(r"\b(object_id|columnproperty)\s*\(", lambda m: "pg_temp.%s(" % m.group(1).lower(), part, flags=re.I)
        parts[i] = re.sub(r"\bnvarchar\b", "varchar", part, flags=re.I)
    for i in range(1, len(parts), 2):
        parts[i] = parts[i].replace("%", "%%")
    sql = "".join(parts)
    top = re.match(r"(?is)\s*select\s+top\s*\(?\s*(\d+)\s*\)?\s", sql)
    if top:
        sql = "SELECT " + sql[top.end():].rstrip().rstrip(";") + " LIMIT " + top.group(1)
    return sql


def column_names(sql, description):
    """PostgreSQL folds unquoted names to lower case; SQL Server keeps them as the statement writes them."""
    written = {word.lower(): word for word in re.findall(r"[A-Za-z_]\w*", "".join(LITERAL.split(sql)[0::2]))}
    names = []
    for column in description:
        name = "" if column.name == "?column?" else column.name
        names.append(written.get(name, name) if name == name.lower() else name)
    return names


# ---- result sets ----

def int_type(size):
    return bytes([0x26, size]), lambda v: b"\x00" if v is None else bytes([size]) + int(v).to_bytes(size, "little", signed=True)


def float_type(size):
    code = "<f" if size == 4 else "<d"
    return bytes([0x6D, size]), lambda v: b"\x00" if v is None else bytes([size]) + struct.pack(code, v)


def decimal_type(precision, scale):
    def encode(v):
        if v is None:
            return b"\x00"
        scaled = int(v.scaleb(scale).to_integral_value())
        return bytes([17, 1 if scaled >= 0 else 0]) + abs(scaled).to_bytes(16, "little")
    return bytes([0x6A, 17, precision, scale]), encode


def days(v):
    return (v - datetime.date(1, 1, 1)).days.to_bytes(3, "little")


def datetime2_encode(v):
    if v is None:
        return b"\x00"
    ticks = ((v.hour * 60 + v.minute) * 60 + v.second) * 10000000 + v.microsecond * 10
    return b"\x08" + ticks.to_bytes(5, "little") + days(v.date())


def bytes_type(values, kind, head, encode):
    """nvarchar(4000) / varbinary(8000), or the (max) form in PLP chunks for longer values."""
    if all(v is None or len(encode(v)) <= 8000 for v in values):
        return bytes([kind]) + struct.pack("<H", 8000) + head, lambda v: b"\xFF\xFF" if v is None else struct.pack("<H", len(encode(v))) + encode(v)

    def plp(v):
        if v is None:
            return struct.pack("<Q", 0xFFFFFFFFFFFFFFFF)
        raw = encode(v)
        return struct.pack("<Q", len(raw)) + (struct.pack("<I", len(raw)) + raw if raw else b"") + struct.pack("<I", 0)
    return bytes([kind]) + struct.pack("<H", 0xFFFF) + head, plp


def column_type(column, values):
    """TYPE_INFO and value encoder of a result column, from PostgreSQL's type of it."""
    oid = column.type_code
    if oid == 16:
        return b"\x68\x01", lambda v: b"\x00" if v is None else b"\x01" + bytes([1 if v else 0])
    if oid in (20, 21, 23, 26):
        return int_type({21: 2, 23: 4}.get(oid, 8))
    if oid in (700, 701):
        return float_type(4 if oid == 700 else 8)
    if oid == 1700:
        scale = column.scale if column.scale is not None else max([0] + [-v.as_tuple().exponent for v in values if v is not None])
        return decimal_type(column.precision or 38, min(scale, 38))
    if oid == 1082:
        return b"\x28", lambda v: b"\x00" if v is None else b"\x03" + days(v)
    if oid == 1114:
        return b"\x2A\x07", datetime2_encode
    if oid == 2950:
        return b"\x24\x10", lambda v: b"\x00" if v is None else b"\x10" + uuid.UUID(str(v)).bytes_le
    if oid == 17:
        return bytes_type(values, 0xA5, b"", bytes)
    return bytes_type([None if v is None else str(v) for v in values], 0xE7, COLLATION, lambda v: str(v).encode("utf-16-le"))


def result_set(sql, cursor):
    rows = cursor.fetchall()
    names = column_names(sql, cursor.description)
    types = [column_type(column, [row[i] for row in rows]) for i, column in enumerate(cursor.description)]
    out = b"\x81" + struct.pack("<H", len(types))
    for name, (info, _) in zip(names, types):
        out += struct.pack("<IH", 0, 0x0009) + info + b_varchar(name)
    for row in rows:
        out += b"\xD1" + b"".join(encode(value) for value, (_, encode) in zip(row, types))
    return out, len(rows)


# ---- the connection ----

class Session(socketserver.BaseRequestHandler):
    def read_message(self):
        kind, data = None, b""
        while True:
            header = self.receive(8)
            if not header:
                return None, None
            kind, status, length = struct.unpack(">BBH", header[:4])
            data += self.receive(length - 8)
            if status & 0x01:
                return kind, data

    def receive(self, size):
        data = b""
        while len(data) < size:
            chunk = self.request.recv(size - len(data))
            if not chunk:
                return b""
            data += chunk
        return data

    def send(self, data):
        packet = 1
        while True:
            part, data = data[:4088], data[4088:]
            self.request.sendall(struct.pack(">BBHHBB", REPLY, 0 if data else 1, len(part) + 8, 51, packet % 256, 0) + part)
            packet += 1
            if not data:
                return

    def handle(self):
        self.pg = None
        try:
            while True:
                kind, data = self.read_message()
                if kind is None:
                    return
                if kind == PRELOGIN:
                    self.send(self.prelogin())
                elif kind == LOGIN7:
                    reply = self.login(data)
                    self.send(reply)
                    if self.pg is None:
                        return
                elif kind == ATTENTION:
                    self.send(done(DONE, DONE_ATTN))
                elif kind in (SQL_BATCH, RPC) and self.pg is not None:
                    self.send(self.run(kind, data))
                else:
                    self.send(error(4002, "The stand-in does not take TDS packets of type %d here." % kind, 20) + done(DONE, DONE_ERROR))
                    return
        finally:
            if self.pg is not None:
                self.pg.close()

    def prelogin(self):
        options = [(0x00, bytes([15, 0, 0x07, 0xD0, 0, 0])), (0x01, b"\x02"), (0x02, b"\x00"), (0x03, b""), (0x04, b"\x00")]
        offset, head, body = 5 * len(options) + 1, b"", b""
        for token, value in options:
            head += struct.pack(">BHH", token, offset + len(body), len(value))
            body += value
        return head + b"\xFF" + body

    def login(self, data):
        def field(at):
            start, chars = struct.unpack_from("<HH", data, at)
            return data[start:start + 2 * chars]
        packet_size = struct.unpack_from("<I", data, 8)[0]
        user = field(40).decode("utf-16-le")
        password = bytes(((b ^ 0xA5) & 0x0F) << 4 | (b ^ 0xA5) >> 4 for b in field(44)).decode("utf-16-le")
        database = field(68).decode("utf-16-le") or "postgres"
        try:
            self.pg = psycopg2.connect(host=PG["host"], port=PG["port"], user=user, password=password, dbname=database)
        except psycopg2.Error as ex:
            print("login of %s to %s refused: %s" % (user, database, str(ex).strip()), file=sys.stderr)
            if 'database "%s" does not exist' % database in str(ex):
                message = 'Cannot open database "%s" requested by the login. The login failed.' % database
                return error(4060, message, 11) + done(DONE, DONE_ERROR)
            return error(18456, "Login failed for user '%s'." % user, 14) + done(DONE, DONE_ERROR)
        self.pg.autocommit = True
        with self.pg.cursor() as cursor:
            cursor.execute(CATALOG)
        ack = bytes([1, 0x74, 0, 0, 4]) + b_varchar("SQL Server stand-in") + bytes([15, 0, 0x07, 0xD0])
        return (env_change(1, b_varchar(database), b_varchar("master"))
                + env_change(7, bytes([len(COLLATION)]) + COLLATION, b"\x00")
                + env_change(4, b_varchar(str(packet_size)), b_varchar("4096"))
                + b"\xAD" + struct.pack("<H", len(ack)) + ack + done(DONE, 0))

    def run(self, kind, data):
        rpc = kind == RPC
        try:
            if rpc:
                sql, values = read_rpc(data)
            else:
                sql, values = data[skip_headers(data):].decode("utf-16-le"), {}
            with self.pg.cursor() as cursor:
                cursor.execute(translate(sql), values)
                if cursor.description is not None:
                    out, count = result_set(sql, cursor)
                else:
                    out, count = b"", max(cursor.rowcount, 0)
        except (psycopg2.Error, TdsError, KeyError) as ex:
            number = getattr(ex, "number", 50000)
            message = (ex.pgerror if isinstance(ex, psycopg2.Error) and ex.pgerror else str(ex)).strip()
            if isinstance(ex, KeyError):
                message = "Must declare the scalar variable \"@%s\"." % ex.args[0]
            report = error(number, message, getattr(ex, "severity", 16))
            if rpc:
                return report + done(DONEINPROC, DONE_ERROR) + b"\x79" + struct.pack("<i", -6) + done(DONEPROC, DONE_ERROR)
            return report + done(DONE, DONE_ERROR)
        if rpc:
            return out + done(DONEINPROC, DONE_MORE | DONE_COUNT, count) + b"\x79" + struct.pack("<i", 0) + done(DONEPROC, 0)
        return out + done(DONE, DONE_COUNT, count)


class Server(socketserver.ThreadingTCPServer):
    allow_reuse_address = True
    daemon_threads = True


def main():
    parser = argparse.ArgumentParser(description="Stand-in for SQL Server over PostgreSQL")
    parser.add_argument("--host", default="127.0.0.1")
    parser.add_argument("--port", type=int, default=1433)
    parser.add_argument("--pghost", default="127.0.0.1")
    parser.add_argument("--pgport", type=int, default=5432)
    args = parser.parse_args()
    PG.update(host=args.pghost, port=args.pgport)
    with Server((args.host, args.port), Session) as server:
        print("SQL Server stand-in on %s:%d, PostgreSQL at %s:%d" % (args.host, args.port, args.pghost, args.pgport), flush=True)
        server.serve_forever()


if __name__ == "__main__":
    main()
