#!/usr/bin/env bash
# Starts, in the background, the stand-ins DorreRia needs on this machine:
#   the NetSuite SOAP stand-in on 127.0.0.1:$NETSUITE_PORT (default 8091), seeded from netsuite/data.json;
#   the SMTP stand-in on 127.0.0.1:587 as smtp.office365.com, saving mail into $STANDIN_DIR/mail;
#   the local FTP server on 127.0.0.1:21 as ftpserver.example, serving $STANDIN_DIR/ftp.
# Both host names get a hosts entry for 127.0.0.1 (once). Logs and pids go to $STANDIN_DIR
# (default /tmp/dorreria-standins); stubs/stop-standins.sh stops them.
set -e
here=$(cd "$(dirname "$0")" && pwd)
dir=${STANDIN_DIR:-/tmp/dorreria-standins}
port=${NETSUITE_PORT:-8091}
"$here/stop-standins.sh"
mkdir -p "$dir/mail" "$dir/ftp/DorreRia_FTP" "$dir/ftp/pub"
for host in smtp.office365.com ftpserver.example; do
  grep -q "[[:space:]]$host\$" /etc/hosts || echo "127.0.0.1 $host" >> /etc/hosts
done
start() { name=$1; shift; /usr/bin/python3 "$@" > "$dir/$name.log" 2>&1 & echo $! > "$dir/$name.pid"; }
start netsuite "$here/netsuite/netsuite_standin.py" --port "$port" --data "$here/netsuite/data.json"
start smtp "$here/smtp/smtp_standin.py" --folder "$dir/mail" --user support@orderdesk.example --password YOUR_SMTP_PASSWORD
start ftp "$here/ftp/ftp_server.py" --root "$dir/ftp" --user Administrator --password '<password>'
for p in "$port" 587 21; do
  for i in $(seq 50); do (exec 3<>"/dev/tcp/127.0.0.1/$p") 2>/dev/null && break; sleep 0.2; done
  (exec 3<>"/dev/tcp/127.0.0.1/$p") 2>/dev/null || { echo "stand-in on port $p did not start; see $dir" >&2; cat "$dir"/*.log >&2; exit 1; }
done
for name in netsuite smtp ftp; do
  kill -0 "$(cat "$dir/$name.pid")" 2>/dev/null || { echo "stand-in $name stopped; see $dir/$name.log" >&2; cat "$dir/$name.log" >&2; exit 1; }
done
echo "stand-ins started: NetSuite http://127.0.0.1:$port, SMTP 127.0.0.1:587, FTP 127.0.0.1:21 ($dir)"
