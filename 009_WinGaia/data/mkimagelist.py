#!/usr/bin/env python3
"""Writes FrmInOut.resx's ImageList1.ImageStream: the designer's two LED images (off, on) as blank
16x16 placeholders. An ImageListStreamer is kept in a .resx only in its serialized form (the
binary formatter's record of the class with its one member, "Data"), and Mono cannot write one,
so it is built here: "Data" is "MSFt" and the run-length pairs (count, byte) of the image list's
28-byte header and one 24-bit bitmap, four images a row, whose file-size field holds the header
length only (the reader adds the pixel size to it to find the mask, which is left out).
Run from this folder: python3 mkimagelist.py"""
import base64, re, struct

def lps(s):
    b = s.encode()
    n, out = len(b), bytearray()
    while True:
        out.append((n & 0x7F) | (0x80 if n > 0x7F else 0))
        n >>= 7
        if not n:
            return bytes(out) + b

def data(count, cx=16, cy=16):
    w, h = 4 * cx, cy * ((count + 3) // 4)
    pix = b"\xff" * (((w * 3 + 3) & ~3) * h)
    bmp = struct.pack("<2sIHHI", b"BM", 54, 0, 0, 54) + struct.pack("<IiiHHIIiiII", 40, w, h, 1, 24, 0, len(pix), 0, 0, 0, 0) + pix
    il = struct.pack("<HHHHHHHIH4h", 0x4C49, 0x101, count, count, 4, cx, cy, 0xFFFFFFFF, 0x21, -1, -1, -1, -1) + bmp
    rle, i = bytearray(b"MSFt"), 0
    while i < len(il):
        n = 1
        while i + n < len(il) and n < 255 and il[i + n] == il[i]:
            n += 1
        rle += bytes([n, il[i]])
        i += n
    return bytes(rle)

def serialized(d):
    lib = "System.Windows.Forms, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b77a5c561934e089"
    return (struct.pack("<BiiII", 0, 1, -1, 1, 0) + b"\x0c" + struct.pack("<i", 2) + lps(lib)
            + b"\x05" + struct.pack("<i", 1) + lps("System.Windows.Forms.ImageListStreamer") + struct.pack("<i", 1)
            + lps("Data") + b"\x07\x02" + struct.pack("<i", 2) + b"\x09" + struct.pack("<i", 3)
            + b"\x0f" + struct.pack("<iiB", 3, len(d), 2) + d + b"\x0b")

entry = ('  <data name="ImageList1.ImageStream" mimetype="application/x-microsoft.net.object.binary.base64"><value>'
         + base64.b64encode(serialized(data(2))).decode() + "</value></data>\n")
path = "../src/FrmInOut.resx"
s = re.sub(r'  <data name="ImageList1.ImageStream".*\n', "", open(path).read())
open(path, "w").write(s.replace("</root>", entry + "</root>"))
