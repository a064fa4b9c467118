#!/usr/bin/env python3
"""Stand-in for the company's SQL Server (database TELREBEX), which can't be had here: a small TDS server on
127.0.0.1 that answers PRELOGIN (no encryption), LOGIN7, and RPC calls of MireVio's two stored procedures.
Anything else gets an error answer. Rows live as long as the server runs.

    telrebex.py [PORT]      (1433 by default)
"""
import datetime
import socketserver
import struct
import sys
import threading

PORTA_ETIQUETA = "LPT1"  # the label printer's port, answered as @retPorta
COLLATION = bytes([0x09, 0x04, 0xD0, 0x00, 0x34])  # Latin1_General_CI_AS
TAMANHO_PACOTE = 4096

linhas = []
trava = threading.Lock()


def b_varchar(texto):
    return bytes([len(texto)]) + texto.encode("utf-16-le")


def token(tipo, corpo):
    return bytes([tipo]) + struct.pack("<H", len(corpo)) + corpo


def done(tipo, status=0, comando=0, linhas_afetadas=0):
    return bytes([tipo]) + struct.pack("<HHQ", status, comando, linhas_afetadas)


def erro(mensagem):
    corpo = struct.pack("<iBB", 50000, 1, 16) + struct.pack("<H", len(mensagem)) + mensagem.encode("utf-16-le")
    return token(0xAA, corpo + b_varchar("TELREBEX") + b_varchar("") + struct.pack("<i", 0))


# TYPE_INFO as the client sends it: (type, rest of the type info)
def ler_tipo(dados, pos):
    tipo = dados[pos]
    pos += 1
    if tipo in (0xE7, 0xA7, 0xEF, 0xAF):  # n/var/char: max length and collation
        return (tipo, dados[pos:pos + 7]), pos + 7
    if tipo in (0xA5, 0xAD):  # var/binary: max length
        return (tipo, dados[pos:pos + 2]), pos + 2
    if tipo in (0x6A, 0x6C):  # decimal, numeric: length, precision, scale
        return (tipo, dados[pos:pos + 3]), pos + 3
    return (tipo, dados[pos:pos + 1]), pos + 1  # INTN, BITN, FLTN, DATETIMN, ...


def ler_valor(tipo_info, dados, pos):
    tipo, resto = tipo_info
    if tipo in (0xE7, 0xA7, 0xEF, 0xAF, 0xA5, 0xAD):
        if struct.unpack_from("<H", resto)[0] == 0xFFFF:  # PLP (max): chunks until a zero length
            total, = struct.unpack_from("<Q", dados, pos)
            pos += 8
            bruto = b""
            while True:
                n, = struct.unpack_from("<I", dados, pos)
                pos += 4
                if n == 0:
                    break
                bruto += dados[pos:pos + n]
                pos += n
            valor = None if total == 0xFFFFFFFFFFFFFFFF else bruto
        else:
            n, = struct.unpack_from("<H", dados, pos)
            pos += 2
            valor = None if n == 0xFFFF else dados[pos:pos + n]
            pos += 0 if valor is None else n
        if valor is not None and tipo in (0xE7, 0xEF):
            valor = valor.decode("utf-16-le")
        elif valor is not None and tipo in (0xA7, 0xAF):
            valor = valor.decode("latin-1")
        return valor, pos
    n = dados[pos]
    pos += 1
    bruto = dados[pos:pos + n]
    pos += n
    if n == 0:
        return None, pos
    if tipo == 0x6D:
        return struct.unpack("<d" if n == 8 else "<f", bruto)[0], pos
    if tipo in (0x26, 0x68):
        return int.from_bytes(bruto, "little", signed=tipo == 0x26), pos
    if tipo in (0x6A, 0x6C):
        return (1 if bruto[0] else -1) * int.from_bytes(bruto[1:], "little") / 10 ** resto[2], pos
    return bruto, pos


def escrever_valor(tipo_info, valor):
    tipo, resto = tipo_info
    if tipo == 0xE7:
        if valor is None:
            return b"\xff\xff"
        bruto = str(valor).encode("utf-16-le")
        if struct.unpack_from("<H", resto)[0] == 0xFFFF:
            return struct.pack("<QI", len(bruto), len(bruto)) + bruto + struct.pack("<I", 0)
        return struct.pack("<H", len(bruto)) + bruto
    if valor is None:
        return b"\x00"
    n = resto[0]
    if tipo == 0x6D:
        return bytes([n]) + struct.pack("<d" if n == 8 else "<f", valor)
    if tipo in (0x26, 0x68):
        return bytes([n]) + int(valor).to_bytes(n, "little", signed=tipo == 0x26)
    if tipo == 0x6F:
        dias = (valor.date() - datetime.date(1900, 1, 1)).days
        segundos = valor.hour * 3600 + valor.minute * 60 + valor.second + valor.microsecond / 1e6
        return bytes([8]) + struct.pack("<iI", dias, round(segundos * 300))
    raise ValueError("tipo %#x" % tipo)


def incluir(p):
    """Stored_Incluir_Maquina_Cubagem: stores a row and answers the output parameters (no result rows)."""
    cubagem = p["altura"] * p["comprimento"] * p["largura"]
    medidas = "%g x %g x %g" % (p["altura"], p["comprimento"], p["largura"])
    msg = "Volume %s gravado: peso %g, %s" % (p["codbar"], p["peso"], medidas)
    with trava:
        seq = len(linhas) + 1
        linha = dict(seq=seq, dt_inclusao=datetime.datetime.now(), matricula=p["matricula"], codBar=p["codbar"],
                     peso=p["peso"], altura=p["altura"], comprimento=p["comprimento"], largura=p["largura"],
                     volumes=p["volumes"], msg=msg, cubagem=cubagem)
        linhas.append(linha)
    etiqueta = "\r\n".join([
        "TELREBEX - volume %d" % seq,
        "Codigo de barras: %s" % linha["codBar"],
        "Matricula: %s" % linha["matricula"],
        "Peso: %g" % linha["peso"],
        "Altura x Comprimento x Largura: %s" % medidas,
        "Cubagem: %g" % cubagem,
        "Volumes: %d" % linha["volumes"]])
    return b"", dict(retmsg=msg, retcubagem=cubagem, retetiqueta=etiqueta, retporta=PORTA_ETIQUETA)


NVARCHAR = (0xE7, struct.pack("<H", 8000) + COLLATION)
FLOAT = (0x6D, b"\x08")
INT = (0x26, b"\x04")
COLUNAS = [("seq", INT), ("matricula", NVARCHAR), ("codBar", NVARCHAR), ("peso", FLOAT), ("altura", FLOAT),
           ("comprimento", FLOAT), ("largura", FLOAT), ("volumes", INT), ("cubagem", FLOAT),
           ("dt_inclusao", (0x6F, b"\x08")), ("msg", NVARCHAR)]


def listar(p):
    """getMaquinaCubagem @codBar: the stored rows of that barcode (no output parameters)."""
    with trava:
        achadas = [linha for linha in linhas if linha["codBar"] == p["codbar"]]
    saida = bytes([0x81]) + struct.pack("<H", len(COLUNAS))
    for nome, tipo_info in COLUNAS:
        saida += struct.pack("<IH", 0, 1) + bytes([tipo_info[0]]) + tipo_info[1] + b_varchar(nome)
    for linha in achadas:
        saida += b"\xd1" + b"".join(escrever_valor(tipo_info, linha[nome]) for nome, tipo_info in COLUNAS)
    return saida + done(0xFF, 0x10, 0xC1, len(achadas)), {}


PROCEDIMENTOS = {"stored_incluir_maquina_cubagem": incluir, "getmaquinacubagem": listar}


def rpc(dados):
    pos, = struct.unpack_from("<I", dados)  # ALL_HEADERS
    n, = struct.unpack_from("<H", dados, pos)
    pos += 2
    if n == 0xFFFF:
        return erro("Procedimento por número não é atendido.") + done(0xFE, 2)
    nome = dados[pos:pos + 2 * n].decode("utf-16-le")
    pos += 2 * n + 2  # name, option flags
    parametros, saidas = {}, []
    while pos < len(dados):
        nome_parametro = dados[pos + 1:pos + 1 + 2 * dados[pos]].decode("utf-16-le")
        chave = nome_parametro.lstrip("@").lower()
        pos += 1 + 2 * dados[pos]
        status = dados[pos]
        tipo_info, pos = ler_tipo(dados, pos + 1)
        parametros[chave], pos = ler_valor(tipo_info, dados, pos)
        if status & 1:
            saidas.append((len(parametros) - 1, nome_parametro, chave, tipo_info))
    procedimento = PROCEDIMENTOS.get(nome.split(".")[-1].strip("[]").lower())
    if procedimento is None:
        return erro("Procedimento desconhecido: %s" % nome) + done(0xFE, 2)
    try:
        saida, valores = procedimento(parametros)
    except (KeyError, TypeError) as e:
        return erro("Parâmetro faltando ou inválido em %s: %s" % (nome, e)) + done(0xFE, 2)
    saida += bytes([0x79]) + struct.pack("<i", 0)
    for ordem, nome_parametro, chave, tipo_info in saidas:
        saida += (b"\xac" + struct.pack("<H", ordem) + b_varchar(nome_parametro) + b"\x01" + struct.pack("<IH", 0, 1)
                  + bytes([tipo_info[0]]) + tipo_info[1] + escrever_valor(tipo_info, valores.get(chave)))
    return saida + done(0xFE)


def prelogin():
    opcoes = [(0x00, bytes([15, 0, 0x07, 0xD0, 0, 0])), (0x01, b"\x02"), (0x02, b"\x00"),
              (0x03, b"\x00" * 4), (0x04, b"\x00")]
    pos = 5 * len(opcoes) + 1
    cabecalho, corpo = b"", b""
    for opcao, valor in opcoes:
        cabecalho += struct.pack(">BHH", opcao, pos + len(corpo), len(valor))
        corpo += valor
    return cabecalho + b"\xff" + corpo


def login():
    def envchange(tipo, novo, antigo):
        return token(0xE3, bytes([tipo]) + novo + antigo)
    return (envchange(1, b_varchar("TELREBEX"), b_varchar("master"))
            + envchange(7, bytes([len(COLLATION)]) + COLLATION, b"\x00")
            + envchange(4, b_varchar(str(TAMANHO_PACOTE)), b_varchar(str(TAMANHO_PACOTE)))
            + token(0xAD, b"\x01" + bytes([0x74, 0, 0, 4]) + b_varchar("TELREBEX") + bytes([15, 0, 0x07, 0xD0]))
            + done(0xFD))


class Sessao(socketserver.BaseRequestHandler):
    def receber(self, n):
        dados = b""
        while len(dados) < n:
            parte = self.request.recv(n - len(dados))
            if not parte:
                raise EOFError
            dados += parte
        return dados

    def enviar(self, corpo):
        partes = [corpo[i:i + TAMANHO_PACOTE - 8] for i in range(0, len(corpo), TAMANHO_PACOTE - 8)] or [b""]
        for i, parte in enumerate(partes):
            fim = 1 if i == len(partes) - 1 else 0
            self.request.sendall(struct.pack(">BBHHBB", 4, fim, len(parte) + 8, 0, i + 1 & 0xFF, 0) + parte)

    def handle(self):
        try:
            while True:
                tipo, status, dados = None, 0, b""
                while not status & 1:  # until end of message
                    tipo, status, tamanho = struct.unpack(">BBH4x", self.receber(8))
                    dados += self.receber(tamanho - 8)
                if tipo == 0x12:
                    self.enviar(prelogin())
                elif tipo == 0x10:
                    self.enviar(login())
                elif tipo == 0x03:
                    self.enviar(rpc(dados))
                elif tipo == 0x06:  # attention
                    self.enviar(done(0xFD, 0x20))
                else:
                    self.enviar(erro("Somente os procedimentos da estação são atendidos.") + done(0xFD, 2))
        except EOFError:
            pass


class Servidor(socketserver.ThreadingTCPServer):
    allow_reuse_address = True
    daemon_threads = True


if __name__ == "__main__":
    porta = int(sys.argv[1]) if len(sys.argv) > 1 else 1433
    with Servidor(("127.0.0.1", porta), Sessao) as servidor:
        print("TELREBEX stand-in on 127.0.0.1:%d" % porta, flush=True)
        servidor.serve_forever()
