# Stands in for the generator-set controller on the serial line: a Modbus RTU slave (addresses 1 and 0) on stdin/stdout.
# Run by start.sh through socat. Registers as the program's ReadWriteData / HGM_Main use them; seed data in seed.txt.
import argparse, datetime, math, os, select, sys, time

MODELS = {'8150': (8150, 0), '8130': (8130, 0), '8110A': (8101, 1), '8120A': (8101, 0), '8110B': (8102, 1), '8120B': (8102, 0)}
ap = argparse.ArgumentParser()
ap.add_argument('--model', default='8150', choices=list(MODELS))
ap.add_argument('--ucode', type=int, default=30000, help='ChineseUcode_Addr the program is built with')
ap.add_argument('-v', action='store_true', help='log every request on stderr')
opt = ap.parse_args()
fam110 = opt.model[:4] in ('8110', '8120')

R = [0] * 65536          # the register table
LOG = 10000              # event log: count, ring pointer, then 99 records of 4 words

# Configuration blocks 1000..4507: the program's own defaults (seed.txt)
for line in open(os.path.join(os.path.dirname(os.path.abspath(__file__)), 'seed.txt')):
    head, _, words = line.partition(':')
    if line.startswith('#') or not words:
        continue
    if head == '8110':
        if fam110:
            for kv in words.split():
                r, v = kv.split('=')
                R[int(r)] = int(v)
        continue
    r = int(head)
    for w in words.split():
        v, _, n = w.partition('*')
        for _ in range(int(n or 1)):
            R[r] = int(v)
            r += 1

R[217], R[9000] = MODELS[opt.model]   # model code and 8110/8120 variant
R[25000:25100] = [8224] * 100         # sensor words, the program's default
R[0] = 0x0200                         # auto mode
R[43] = 0x0001                        # mains normal
R[48:54] = [400, 401, 399, 231, 232, 230]; R[57] = 500 if fam110 else 5000   # mains (bus) voltages, frequency
R[131:137] = [85, 350, 75, 0, 242, 276]   # water temp C, oil kPa, fuel %, speed r/min, battery and charger x0.1 V
R[199:209] = [1234, 5, 7, 56, 10, 1, 3, 1, 12, 1]   # run time h/m/s, starts, kWh/kvarh/kVAh x10 (low, high)


def clock_set(t):
    R[225:232] = [t.year % 100, t.month, t.day, t.isoweekday() % 7, t.hour, t.minute, t.second]


def engine(run):
    # Start: running bit, fuel relay, generator normal, generator readings. Stop clears them and opens the breaker.
    f = 500 if fam110 else 5000
    if run:
        R[0] |= 0x8000; R[37] |= 0x0001; R[43] |= 0x0004
        R[75:81] = [398, 400, 397, 230, 231, 229]; R[84] = f; R[134] = 1500
    else:
        R[0] &= ~0x8000; R[37] &= ~0x0001; R[43] &= ~0x000C
        R[75:81] = [0] * 6; R[84] = 0; R[134] = 0
    load()


def load():
    # Currents, power and power factor follow the generator breaker (43 bit 3).
    on = R[43] & 8
    R[95:98] = [2000, 2010, 1990] if on else [0] * 3
    R[103:111] = [414, 0, 415, 0, 412, 0, 1241, 0] if on else [0] * 8             # active power A, B, C, total x0.1 kW
    R[111:127] = [200, 0, 201, 0, 199, 0, 600, 0, 460, 0, 461, 0, 458, 0, 1379, 0] if on else [0] * 16  # kvar, kVA
    R[130] = (90 if fam110 else 900) if on else 0


def log(cls, code):
    n, p = R[LOG], R[LOG + 1] % 99
    a = LOG + 2 + 4 * p
    R[a:a + 4] = [cls << 8 | code, R[225] << 8 | R[226], R[227] << 8 | R[229], R[230] << 8 | R[231]]
    R[LOG], R[LOG + 1] = min(n + 1, 99), (p + 1) % 99


def coil(c, on):
    if 20 <= c <= 27:                     # output port c-19
        R[37] = R[37] | 1 << (c - 18) if on else R[37] & ~(1 << (c - 18))
    elif not on:
        return
    elif c == 0 and not R[0] & 0x8000:    # start key
        engine(True); R[202] = R[202] + 1 & 0xFFFF; log(0, 0)
    elif c == 1:                          # stop key: stop mode, engine stops
        R[0] = R[0] & ~0x0F00 | 0x0800
        if R[0] & 0x8000:
            engine(False); log(0, 1)
    elif c in (2, 3, 4):                  # test / auto / manual mode
        R[0] = R[0] & ~0x0F00 | {2: 0x0100, 3: 0x0200, 4: 0x0400}[c]
    elif c in (5, 6):                     # generator breaker close / open
        R[43] = R[43] | 8 if c == 5 and R[0] & 0x8000 else R[43] & ~8
        load()
    elif c in (13, 14):                   # F1 / F2
        R[0] ^= 1 << (c - 1)


last = time.time()
acc = {203: 0.0, 205: 0.0, 207: 0.0}   # energy fractions


def tick():
    # Clock, run time and energy move on with real time.
    global last
    n = int(time.time() - last)
    if n <= 0:
        return
    last += n
    try:
        clock_set(datetime.datetime(2000 + R[225], R[226], R[227], R[229], R[230], R[231]) + datetime.timedelta(seconds=n))
    except ValueError:
        pass                              # a date half written by the program
    if R[0] & 0x8000:
        s = min(R[199] * 3600 + R[200] * 60 + R[201] + n, 65535 * 3600 + 3599)
        R[199:202] = [s // 3600, s // 60 % 60, s % 60]
        p = (R[110] << 16 | R[109]) / 10.0                                # kW
        pf = min(abs(((R[130] ^ 0x8000) - 0x8000) / (100.0 if fam110 else 1000.0)), 1) or 1
        for r, e in ((203, p), (205, p * math.sqrt(1 / pf ** 2 - 1)), (207, p / pf)):
            acc[r] += e * n / 3600 * 10                                    # 0.1 kWh units
            v = (R[r + 1] << 16 | R[r]) + int(acc[r])
            acc[r] -= int(acc[r])
            R[r], R[r + 1] = v & 0xFFFF, v >> 16 & 0xFFFF


clock_set(datetime.datetime.now())
engine(True)                          # running in auto, on load
R[43] |= 0x0008
load()


def crc16(b):
    crc = 0xFFFF
    for x in b:
        crc ^= x
        for _ in range(8):
            crc = crc >> 1 ^ 0xA001 if crc & 1 else crc >> 1
    return bytes([crc & 0xFF, crc >> 8])


def answer(f):
    fn, a, v = f[1], f[2] << 8 | f[3], f[4] << 8 | f[5]
    if fn == 3:
        words = [R[(a + i) & 0xFFFF] for i in range(v)]
        body = bytes([f[0], 3, 2 * v & 0xFF]) + b''.join(bytes([w >> 8, w & 0xFF]) for w in words)
        return body + crc16(body)
    if fn == 6:
        R[a] = v
    elif fn == 5:
        coil(a, v == 0xFF00)
    elif fn == 0x0A:
        a = int.from_bytes(f[2:6], 'big')
        for i, x in enumerate(f[7:-2]):    # flash bytes; those from ChineseUcode_Addr on are also its registers
            o = a + i - opt.ucode
            if 0 <= o < 2 * (65536 - opt.ucode):
                r = opt.ucode + o // 2
                R[r] = (R[r] & 0xFF | x << 8) if o % 2 == 0 else (R[r] & 0xFF00 | x)
    return f                                  # 5, 6, 9, 0x0A: echo


buf = b''
while True:
    if not select.select([0], [], [], 0.2)[0]:
        buf = b''                             # silence ends a broken frame
        tick()
        continue
    d = os.read(0, 4096)
    if not d:
        break
    buf += d
    tick()
    while len(buf) >= 2:
        fn = buf[1]
        if buf[0] > 1 or fn not in (3, 5, 6, 9, 0x0A):
            buf = buf[1:]
            continue
        if fn == 0x0A and len(buf) < 7:
            break
        n = 9 + buf[6] if fn == 0x0A else 10 if fn == 9 else 8
        if len(buf) < n:
            break
        f, buf = buf[:n], buf[n:]
        if crc16(f[:-2]) != f[-2:]:
            buf = f[1:] + buf
            continue
        if opt.v:
            sys.stderr.write(f.hex(' ') + '\n')
        os.write(1, answer(f))
