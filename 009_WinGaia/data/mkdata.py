#!/usr/bin/env python3
"""Writes WinGaia's data files, in their plainest working form, from the first commit's sources:
W0506.inx (5-byte identity records), W0506AA00.inx (9-byte loop records, one per entry number) and
Italiano.lng (993 lines: each form's "***Name" header, then its designer texts at their Tag offsets).
Run from this folder: python3 mkdata.py"""
import re, glob, collections
SRC = "../src/"

# --- entry -> address map. The kind of an entry is the prefix of the Costanti.vb constant at or
# before it (EPMA = EPROM, RAMA/RAM/CKMA/TEM = RAM). EPROM entries fill the 4 KB image from 0x020
# up (0x038 = byte 56 is the machine type, entry 1); RAM entries go from 0x1000 up. Prices,
# discounts, coin/note values and masks, the money totals/audit and the slave board's code (652) are
# words, the rest bytes.
const = {}
for l in open(SRC + "Costanti.vb", encoding="latin-1"):
    m = re.match(r"\s*Public Const ((?:EPMA|RAMA|RAM|CKMA|TEM|LINGUA)\w*)\s*=\s*(\d+)", l)
    if m and m.group(1) not in ("EPMA", "RAMA"):
        const.setdefault(int(m.group(2)), m.group(1))
WORD = re.compile(r"PREZ|SCONT|MONETA|BANCONOTA|ABIMONETA|ABIBANCONOTE|IMP_|AUDIT")
# The I/O test's input and output words carry bits 0-31 (FrmInOut); its step command is 15361.
LONG = ("RAMA_IN_TEST", "RAMA_OUT_TEST_R", "RAMA_OUT_TEST_W")
# Entries read again while subscribed (period 1): the board's busy flag, which the Dosi test
# buttons wait on, and the I/O test's live cells; every other entry is read once (period 0).
LIVE = ("RAMA_REALPCFLO", "RAMA_IN_TEST", "RAMA_OUT_TEST_R", "RAMA_OUT_TEST_GETT", "RAMA_IO_TEMPC1",
        "RAMA_IO_TEMPC2", "RAMA_IO_STARTSTOP")
last = max(const)
first = {name: n for n, name in const.items()}
epr, ram = 0x20, 0x1000
cur = "EPMA_"
rec = bytearray()
for n in range(1, last + 1):
    cur = const.get(n, cur)
    size = 4 if const.get(n) in LONG else 2 if WORD.search(cur) or const.get(n) in ("RAMA_CMDTEST", "RAMA_CODSLAVE") else 1
    # The six passwords (EPROM 192-197, RAM twins 198-203): FrmPassword and FrmTecnico take the
    # first four up to 99999 (3 bytes), the last two up to 9999 (2 bytes).
    if cur.endswith("_PASSWORD"): size = 3 if n - first[cur] < 4 else 2
    if n == 1:
        addr = 56
    elif cur.startswith(("EPMA", "LINGUA")):
        if epr <= 56 < epr + size: epr = 57
        addr, epr = epr, epr + size
    else:
        addr, ram = ram, ram + size
    cmd = 0x50 | (size - 1)          # device bits | byte count - 1
    rec += bytes([addr >> 8, addr & 0xFF, cmd, 1 if const.get(n) in LIVE else 0, 0, 0, 0, 0, 0])
assert epr <= 0x1000, hex(epr)
open("W0506AA00.inx", "wb").write(rec)

# Identity cells (Addinf 1..20): 10 Rev, 11 Ver, 12 customer, 13/14 board low/high, 18 cRev.
info = bytearray()
for n in range(1, 21):
    addr = 0xFF00 + n
    info += bytes([addr >> 8, addr & 0xFF, 0x50, 0, 0])
open("W0506.inx", "wb").write(info)

# --- Italiano.lng: the designers' own texts.
tags, texts = collections.defaultdict(dict), collections.defaultdict(dict)
for f in sorted(glob.glob(SRC + "*.vb")):
    s = open(f, encoding="utf-8", errors="replace").read()
    m = re.search(r"Class (\w+)", s)
    if not m: continue
    c = m.group(1)
    for mm in re.finditer(r'Me\.(\w+)\.Tag = "(\d+)"', s): tags[c][mm.group(1)] = int(mm.group(2))
    for mm in re.finditer(r'\n\s*Me\.Tag = "(\d+)"', s): tags[c]["$this"] = int(mm.group(1))
    for mm in re.finditer(r'Me\.(\w+)\.Text = "((?:[^"]|"")*)"', s): texts[c][mm.group(1)] = mm.group(2).replace('""', '"')
    for mm in re.finditer(r'\n\s*Me\.Text = "((?:[^"]|"")*)"', s): texts[c]["$this"] = mm.group(1).replace('""', '"')
# Lines the code reads by offset past its designer's Tags, and Tag lines whose designer text is a
# placeholder that the code completes with a number: their text from the first commit's own strings
# (FrmConfFreddo's question, FrmCancella's comment, the captions "Selezione 1" of frmItemNumber1,
# "Tasto 1" of FrmPrezziPresel, "Settore 71" of FrmDecontatori, FrmPreselezioni's combo items).
combo = re.search(r'ComboBox1\.Items\.AddRange\(New Object\(\) \{(.*)\}\)', open(SRC + "FrmPreselezioni.Designer.vb", encoding="utf-8").read())
READ = {"FrmCancella": {5: "Are you sure?", 6: "Done..."},
        "FrmDosi": {2: "Selezione "}, "FrmPreselezioni": {2: "Tasto "},       # + the button's number
        "frmItemNumber1": {2: "Selezione"}, "frmItemNumber1_bis": {2: "Selezione"},  # + " " + number
        "FrmItemNumberSpirali": {2: "Settore"}, "FrmPrezziSpirali": {2: "Settore"}, "FrmExtraTempi": {2: "Settore"}}
READ["FrmPreselezioni"].update({12 + i: t for i, t in enumerate(re.findall(r'"([^"]*)"', combo.group(1)))})
lines = []
for c in sorted(tags):
    if not tags[c]: continue
    sec = [""] * (max(list(tags[c].values()) + list(READ.get(c, {}))) + 1)
    sec[0] = "***" + c
    for ctl, t in tags[c].items():
        if t > 0 and not sec[t]: sec[t] = texts[c].get(ctl, ctl)
    if c == "MDIForm": sec[1] = texts[c].get("$this", c)   # the title line
    for t, text in READ.get(c, {}).items(): sec[t] = text
    lines += sec
assert len(lines) <= 993
lines = [l or "-" for l in lines] + ["-"] * (993 - len(lines))
open("Italiano.lng", "w", encoding="utf-8", newline="\r\n").write("\n".join(lines) + "\n")
