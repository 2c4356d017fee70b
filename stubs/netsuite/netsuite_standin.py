# Stand-in for NetSuite's SOAP web services (2025.2), for runs and tests on this machine. It
# answers the operations DorreRia calls: getDataCenterUrls, getServerTime, get, search, add and
# delete. Every call but getDataCenterUrls must carry a token passport whose account, consumer key
# and token it knows and whose HMAC-SHA256 signature matches; otherwise it faults as NetSuite does
# for a failed login. Records live in memory, seeded from the JSON data file; writes are logged.
#   python3 netsuite_standin.py --port 8091 --data data.json
import argparse, base64, hashlib, hmac, json, threading
from datetime import datetime, timezone
from http.server import BaseHTTPRequestHandler, ThreadingHTTPServer
from xml.etree import ElementTree as ET
from xml.sax.saxutils import escape, quoteattr

CORE = 'urn:core_2025_2.platform.webservices.netsuite.com'
MSGS = 'urn:messages_2025_2.platform.webservices.netsuite.com'
SALES = 'urn:sales_2025_2.transactions.webservices.netsuite.com'
ACCT = 'urn:accounting_2025_2.lists.webservices.netsuite.com'
XSI = 'http://www.w3.org/2001/XMLSchema-instance'
# record type -> (schema type name, namespace)
TYPES = {'salesOrder': ('SalesOrder', SALES), 'estimate': ('Estimate', SALES), 'inventoryItem': ('InventoryItem', ACCT)}
XML_TYPES = {name: rtype for rtype, (name, _) in TYPES.items()}
TRANSACTIONS = ('salesOrder', 'estimate')
ITEMS = ('inventoryItem',)
# reference field -> record types it may point at
REFS = {'customForm': ('customForm',), 'salesRep': ('employee',), 'department': ('department',),
        'class': ('classification',), 'assetAccount': ('account',), 'cogsAccount': ('account',),
        'incomeAccount': ('account',), 'salesTaxCode': ('salesTaxItem',), 'taxCode': ('salesTaxItem',),
        'price': ('priceLevel',), 'item': ITEMS}


class Fault(Exception):
    pass


class Refused(Exception):
    def __init__(self, code, message):
        super().__init__(message)
        self.code, self.message = code, message


def local(tag):
    return tag.rsplit('}', 1)[-1]


def child(elem, name):
    return next((c for c in elem if local(c.tag) == name), None)


def parse_value(elem):
    """A reference becomes {'internalId': ..}, a ...List a list of field dicts, a leaf its text."""
    if elem.get('internalId') is not None:
        return {'internalId': elem.get('internalId')}
    kids = list(elem)
    if not kids:
        return elem.text or ''
    if local(elem.tag).endswith('List'):
        return [parse_value(k) for k in kids]
    return {local(k.tag): parse_value(k) for k in kids}


def write_value(name, value):
    if isinstance(value, dict) and set(value) == {'internalId'}:
        return '<n:%s internalId=%s/>' % (name, quoteattr(value['internalId']))
    if isinstance(value, list):
        return '<n:%s>%s</n:%s>' % (name, ''.join(write_value("item", v) for v in value), name)
    if isinstance(value, dict):
        return '<n:%s>%s</n:%s>' % (name, ''.join(write_value(k, v) for k, v in value.items()), name)
    return '<n:%s>%s</n:%s>' % (name, escape(str(value)), name)


def write_record(rec, tag='c:record'):
    name, ns = TYPES[rec['type']]
    body = ''.join(write_value(k, v) for k, v in rec['fields'].items())
    return '<%s xmlns:n="%s" xsi:type="n:%s" internalId=%s>%s</%s>' % (
        tag, ns, name, quoteattr(rec['internalId']), body, tag)


def status(ok, code=None, message=None):
    if ok:
        return '<c:status isSuccess="true"/>'
    return ('<c:status isSuccess="false"><c:statusDetail type="ERROR"><c:code>%s</c:code>'
            '<c:message>%s</c:message></c:statusDetail></c:status>' % (code, escape(message)))


class Store:
    def __init__(self, data):
        self.logins = data['logins']
        self.records = {(r['type'], r['internalId']): r for r in data['records']}
        self.lock = threading.Lock()

    def check_passport(self, header):
        passport = child(header, 'tokenPassport') if header is not None else None
        if passport is None:
            raise Fault('Invalid login attempt.')
        get = lambda n: (child(passport, n).text or '') if child(passport, n) is not None else ''
        login = next((l for l in self.logins if l['account'] == get('account')
                      and l['consumerKey'] == get('consumerKey') and l['token'] == get('token')), None)
        if login is None:
            raise Fault('Invalid login attempt.')
        base = '&'.join([get('account'), get('consumerKey'), get('token'), get('nonce'), get('timestamp')])
        key = (login['consumerSecret'] + '&' + login['tokenSecret']).encode()
        expected = base64.b64encode(hmac.new(key, base.encode(), hashlib.sha256).digest()).decode()
        if not hmac.compare_digest(expected, get('signature')):
            raise Fault('Invalid login attempt.')

    def check_refs(self, fields):
        for name, value in fields.items():
            if isinstance(value, list):
                for line in value:
                    self.check_refs(line)
            elif isinstance(value, dict) and set(value) == {'internalId'} and name in REFS:
                if not any((t, value['internalId']) in self.records for t in REFS[name]):
                    raise Refused('INVALID_KEY_OR_REF', 'Invalid %s reference key %s.' % (name, value['internalId']))

    def add(self, rtype, fields):
        if rtype in ITEMS and not fields.get('itemId', '').strip():
            raise Refused('USER_ERROR', 'Please enter value(s) for: Item Name/Number')
        if rtype in TRANSACTIONS and not fields.get('itemList'):
            raise Refused('USER_ERROR', 'You must enter at least one line item for this transaction.')
        self.check_refs(fields)
        with self.lock:
            new_id = str(max(int(i) for _, i in self.records) + 1)
            self.records[(rtype, new_id)] = {'type': rtype, 'internalId': new_id, 'fields': fields}
        print('ADD %s %s %s' % (rtype, new_id, json.dumps(fields)), flush=True)
        return new_id

    def delete(self, rtype, internal_id):
        with self.lock:
            if self.records.pop((rtype, internal_id), None) is None:
                raise Refused('RCRD_DSNT_EXIST', 'That record does not exist.')
        print('DELETE %s %s' % (rtype, internal_id), flush=True)

    def search(self, search_type, basic):
        if search_type == 'TransactionSearch':
            field, key, types = child(basic, 'poAsText'), 'otherRefNum', TRANSACTIONS
        elif search_type == 'ItemSearch':
            field, key, types = child(basic, 'itemId'), 'itemId', ITEMS
        else:
            raise Refused('USER_ERROR', 'Search type %s is not supported.' % search_type)
        if field is None or field.get('operator') != 'is':
            raise Refused('USER_ERROR', 'Only the "is" operator on %s is supported.' % key)
        wanted = (child(field, 'searchValue').text or '').strip().lower()
        return [r for r in list(self.records.values())
                if r['type'] in types and str(r['fields'].get(key, '')).strip().lower() == wanted]


class Handler(BaseHTTPRequestHandler):
    protocol_version = 'HTTP/1.1'
    store = None

    def do_POST(self):
        envelope = ET.fromstring(self.rfile.read(int(self.headers.get('Content-Length', 0))))
        header, body = child(envelope, 'Header'), child(envelope, 'Body')
        request = list(body)[0]
        op = local(request.tag)
        try:
            if op != 'getDataCenterUrls':
                self.store.check_passport(header)
            answer = getattr(self, 'op_' + op)(request)
            self.reply(200, '<%sResponse xmlns="%s">%s</%sResponse>' % (op, MSGS, answer, op))
        except Fault as fault:
            self.reply(500, '<soapenv:Fault><faultcode>soapenv:Server.userException</faultcode>'
                            '<faultstring>%s</faultstring><detail><invalidCredentialsFault>'
                            '<code>INVALID_LOGIN_ATTEMPT</code><message>%s</message></invalidCredentialsFault>'
                            '</detail></soapenv:Fault>' % (escape(str(fault)), escape(str(fault))))

    def reply(self, code, body):
        data = ('<?xml version="1.0" encoding="utf-8"?><soapenv:Envelope '
                'xmlns:soapenv="http://schemas.xmlsoap.org/soap/envelope/" xmlns:xsi="%s" xmlns:c="%s">'
                '<soapenv:Body>%s</soapenv:Body></soapenv:Envelope>' % (XSI, CORE, body)).encode()
        self.send_response(code)
        self.send_header('Content-Type', 'text/xml; charset=utf-8')
        self.send_header('Content-Length', str(len(data)))
        self.end_headers()
        self.wfile.write(data)

    def op_getDataCenterUrls(self, request):
        account = (child(request, 'account').text or '') if child(request, 'account') is not None else ''
        if not any(l['account'] == account for l in self.store.logins):
            return '<c:getDataCenterUrlsResult>%s</c:getDataCenterUrlsResult>' % status(
                False, 'USER_ERROR', 'Invalid account number: %s.' % account)
        domain = 'http://' + self.headers.get('Host')
        return ('<c:getDataCenterUrlsResult>%s<c:dataCenterUrls><c:webservicesDomain>%s</c:webservicesDomain>'
                '</c:dataCenterUrls></c:getDataCenterUrlsResult>' % (status(True), escape(domain)))

    def op_getServerTime(self, request):
        now = datetime.now(timezone.utc).isoformat(timespec='seconds')
        return '<c:getServerTimeResult>%s<c:serverTime>%s</c:serverTime></c:getServerTimeResult>' % (status(True), now)

    def op_get(self, request):
        ref = child(request, 'baseRef')
        rec = self.store.records.get((ref.get('type'), ref.get('internalId')))
        if rec is None or rec['type'] not in TYPES:
            return '<readResponse>%s</readResponse>' % status(False, 'RCRD_DSNT_EXIST', 'That record does not exist.')
        return '<readResponse>%s%s</readResponse>' % (status(True), write_record(rec, 'record'))

    def op_search(self, request):
        search = child(request, 'searchRecord')
        search_type = local(search.get('{%s}type' % XSI, '')).split(':')[-1]
        try:
            found = self.store.search(search_type, child(search, 'basic'))
        except Refused as refused:
            return '<c:searchResult>%s</c:searchResult>' % status(False, refused.code, refused.message)
        return ('<c:searchResult>%s<c:totalRecords>%d</c:totalRecords><c:recordList>%s</c:recordList></c:searchResult>'
                % (status(True), len(found), ''.join(write_record(r) for r in found)))

    def op_add(self, request):
        record = child(request, 'record')
        rtype = XML_TYPES.get(record.get('{%s}type' % XSI, '').split(':')[-1])
        try:
            if rtype is None:
                raise Refused('USER_ERROR', 'Record type is not supported.')
            new_id = self.store.add(rtype, {local(f.tag): parse_value(f) for f in record})
        except Refused as refused:
            return '<writeResponse>%s</writeResponse>' % status(False, refused.code, refused.message)
        return ('<writeResponse>%s<c:baseRef xsi:type="c:RecordRef" internalId="%s" type="%s"/></writeResponse>'
                % (status(True), new_id, rtype))

    def op_delete(self, request):
        ref = child(request, 'baseRef')
        try:
            self.store.delete(ref.get('type'), ref.get('internalId'))
        except Refused as refused:
            return '<writeResponse>%s</writeResponse>' % status(False, refused.code, refused.message)
        return ('<writeResponse>%s<c:baseRef xsi:type="c:RecordRef" internalId="%s" type="%s"/></writeResponse>'
                % (status(True), ref.get('internalId'), ref.get('type')))

    def log_message(self, *args):
        pass


def main():
    parser = argparse.ArgumentParser(description='NetSuite SOAP stand-in')
    parser.add_argument('--port', type=int, required=True)
    parser.add_argument('--data', required=True)
    args = parser.parse_args()
    with open(args.data) as f:
        Handler.store = Store(json.load(f))
    server = ThreadingHTTPServer(('127.0.0.1', args.port), Handler)
    print('NetSuite stand-in on http://127.0.0.1:%d' % args.port, flush=True)
    server.serve_forever()


if __name__ == '__main__':
    main()
