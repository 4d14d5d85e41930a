#!/bin/bash
# Builds the site, then starts in the background, on loopback: the SMTP server (each mail kept as a
# file under run/mail/new), the Mono FastCGI host on src/ and nginx on 127.0.0.1:8080. Run again,
# it restarts what it started.
set -e
cd "$(dirname "$0")"
dotnet build src/App.vbproj -nologo -v q
mkdir -p run
for file in run/*.pid; do
    pid=$(cat "$file" 2>/dev/null) && kill "$pid" 2>/dev/null && while kill -0 "$pid" 2>/dev/null; do sleep 0.2; done
    rm -f "$file"
done
/usr/bin/python3 -m aiosmtpd -n -l 127.0.0.1:2525 -c aiosmtpd.handlers.Mailbox run/mail > run/smtp.log 2>&1 &
echo $! > run/smtp.pid
PATH=$PWD/stubs:$PATH /usr/bin/mono /usr/lib/mono/4.5/fastcgi-mono-server4.exe \
    /applications=/:"$PWD/src" /socket=tcp:127.0.0.1:9000 > run/fastcgi.log 2>&1 &
echo $! > run/fastcgi.pid
nginx -p "$PWD/" -c nginx.conf -e run/nginx-error.log
url=http://127.0.0.1:8080/contactus.aspx
for i in $(seq 120); do
    curl -sf -o /dev/null "$url" && { echo "$url"; exit 0; }
    sleep 1
done
echo "the page did not answer: see run/*.log" >&2
exit 1
