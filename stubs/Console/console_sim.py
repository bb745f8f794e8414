# Stands in for the station's tank gauge console (the device on the serial port), answering VeederRoot and Incon.
"""Reads commands on stdin (socat joins stdin/stdout to the pty linked as COM1) and answers from a data file
(console-data.json: tanks, deliveries, alarms per tank, sensors). Each reply is framed SOH ... "&&" checksum ETX
and laid out the way Protocols' parsers read it.

VeederRoot (SOH + 4-char code + 2-char tank, "00" for all, no terminator):
  i201TT inventory   SOH i201TT yyMMddHHmm {TT p ssss 07 volume tc_volume ullage height water_height
                     temperature water_volume}... && CCCC ETX   (ssss: hex flags, 1 delivery in progress,
                     2 leak test in progress, 4 invalid fuel height; fields are 8-hex-digit IEEE singles)
  i202TT deliveries  SOH i202TT yyMMddHHmm {TT p dd {yyMMddHHmm start, yyMMddHHmm end, 0A start volume,
                     start TC volume, start water, start temp, end volume, end TC volume, end water, end temp,
                     start height, end height}...}... && CCCC ETX   (dd: decimal count)
  i205TT alarms      SOH i205TT yyMMddHHmm {TT nn(hex count) aa(decimal code)...}... && CCCC ETX
  i301ss sensors     SOH i301ss yyMMddHHmm {ss cccc(status 0000-0009)}... && CCCC ETX
  i602TT labels      SOH i602TT yyMMddHHmm {TT label padded to 20}... && CCCC ETX
  s051TT clear       clears the deliveries of tank TT (or all), SOH s051TT yyMMddHHmm && CCCC ETX
  anything else      SOH 9999FF1B ETX
Incon (SOH + digits + chr(25)); the parser of 100/10n keeps letters and digits only:
  100 all / 10n one  SOH 10n yyMMddHHmm NN {TT p height(000000.0) volume(000000) temp(0000.0, no sign)
                     bottom_volume(000000) water(2 whole digits, then the tenths in 2 digits)}... && CCCC ETX
  15n delivery       SOH 15 TT ddd, then for the last delivery of tank n: MMddHHmm start, 000000 start volume,
                     start temp (5 chars), MMddHHmm end, end volume, end temp; && CCCC ETX
  16x clear          clears every delivery, SOH 16x && CCCC ETX
A data file with "silent": true makes a console that reads every command and never answers; "late" {command:
seconds} answers those commands that late, "cut" {command: length} cuts their replies to that length (ETX still ends them).
Usage: console_sim.py DATAFILE [PIDFILE]"""
import json, os, select, struct, sys, time
from datetime import datetime

SOH, ETX, EM = '\x01', '\x03', '\x19'


def load(path):
    with open(path) as f:
        data = json.load(f)
    data['tanks'].sort(key=lambda t: t['number'])
    return data


def frame(body):
    text = SOH + body + '&&'
    return text + '%04X' % (-sum(map(ord, text)) & 0xFFFF) + ETX


def f(value):
    return struct.pack('>f', float(value)).hex().upper()


def stamp(when=None):
    return (when or datetime.now()).strftime('%y%m%d%H%M')


def when(text):
    return datetime.strptime(text, '%Y-%m-%d %H:%M')


def select_tanks(data, tank):
    n = int(tank) if tank.isdigit() else -1
    return [t for t in data['tanks'] if n in (0, t['number'])]


def veeder_root(data, code, tank):
    tanks = select_tanks(data, tank)
    body = code + tank + stamp()
    if code == 'i201':
        for t in tanks:
            flags = sum(bit for name, bit in (('delivery_in_progress', 1), ('leak_test_in_progress', 2),
                                              ('invalid_fuel_height', 4)) if name in t.get('flags', []))
            fields = [t[k] for k in ('volume', 'tc_volume', 'ullage', 'height', 'water_height', 'temperature',
                                     'water_volume')]
            body += '%02d%s%04X%02X' % (t['number'], t['product_code'], flags, len(fields))
            body += ''.join(map(f, fields))
    elif code == 'i202':
        for t in tanks:
            ds = [d for d in data['deliveries'] if d['tank'] == t['number']]
            body += '%02d%s%02d' % (t['number'], t['product_code'], len(ds))
            for d in ds:
                fields = [d[k] for k in ('start_volume', 'start_tc_volume', 'start_water', 'start_temp',
                                         'end_volume', 'end_tc_volume', 'end_water', 'end_temp', 'start_height',
                                         'end_height')]
                body += stamp(when(d['start'])) + stamp(when(d['end'])) + '%02X' % len(fields)
                body += ''.join(map(f, fields))
    elif code == 'i205':
        for t in tanks:
            body += '%02d%02X' % (t['number'], len(t.get('alarms', []))) + ''.join('%02d' % a for a in t.get('alarms', []))
    elif code == 'i301':
        n = int(tank) if tank.isdigit() else -1
        for s in data.get('sensors', []):
            if n in (0, s['number']):
                body += '%02d%04d' % (s['number'], s['status'])
    elif code == 'i602':
        for t in tanks:
            body += '%02d%-20.20s' % (t['number'], t.get('label', ''))
    elif code == 's051':
        numbers = [t['number'] for t in tanks]
        data['deliveries'] = [d for d in data['deliveries'] if d['tank'] not in numbers]
    else:
        return SOH + '9999FF1B' + ETX
    return frame(body)


def incon(data, command):
    if command.startswith('10'):
        tank = command[2:] or '0'
        tanks = select_tanks(data, tank)
        body = '10%s %s %02d' % (tank[-1], stamp(), len(tanks))
        for t in tanks:
            water = round(t['water_volume'] * 10)
            body += ' %02d%s %08.1f %06d %06.1f %06d %02d%02d' % (
                t['number'], t['product_code'], t['height'], round(t['volume']), abs(t['temperature']),
                round(t.get('bottom_volume', 0)), water // 10, water % 10)
        return frame(body + ' ')
    if command.startswith('15'):
        n = int(command[2:] or 0)
        ds = [d for d in data['deliveries'] if d['tank'] == n]
        body = '15%02d%03d' % (n, len(ds))
        if ds:
            d = ds[-1]
            body += '%s%06d%5.1f%s%06d%5.1f' % (when(d['start']).strftime('%m%d%H%M'), round(d['start_volume']),
                                                d['start_temp'], when(d['end']).strftime('%m%d%H%M'),
                                                round(d['end_volume']), d['end_temp'])
        return frame(body)
    if command.startswith('16'):
        data['deliveries'] = []
        return frame(command)
    return SOH + '9999FF1B' + ETX


def answer(data, command):
    if command[:1] in ('i', 's'):
        return veeder_root(data, command[:4], command[4:6])
    return incon(data, command)


def main():
    data = load(sys.argv[1])
    if len(sys.argv) > 2:
        with open(sys.argv[2], 'w') as p:
            p.write(str(os.getpid()))
    log = lambda msg: print(time.strftime('%H:%M:%S'), msg, file=sys.stderr, flush=True)
    log('console simulator on %s: %d tanks' % (sys.argv[1], len(data['tanks'])))
    buf = ''
    while True:
        ready = select.select([0], [], [], 0.3)[0]
        if ready:
            chunk = os.read(0, 256)
            if not chunk:
                return
            buf += chunk.decode('latin-1')
        while SOH in buf:
            buf = buf[buf.index(SOH):]
            body = buf[1:]
            vr = body[:1] in ('i', 's')
            if len(body) >= 6 if vr else EM in body:
                command = body[:6] if vr else body.split(EM)[0]
                buf = buf[1 + len(command) + (0 if vr else 1):]
            elif not ready and body:
                # A command cut short: answered once the line has been idle for a moment.
                command, buf = body, ''
            else:
                break
            if data.get('silent'):
                log('%r -> (silent)' % command)
                continue
            reply = answer(data, command)
            time.sleep(data.get('late', {}).get(command, 0))
            if command in data.get('cut', {}):
                reply = reply[:data['cut'][command]] + ETX
            log('%r -> %r' % (command, reply))
            os.write(1, reply.encode('latin-1'))
        if SOH not in buf:
            buf = ''


if __name__ == '__main__':
    main()
