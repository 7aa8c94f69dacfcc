#!/usr/bin/env bash
# The start command: starts the stand-ins that the program needs on this machine, then the program
# under Mono from its build output folder.
# - The update server: Python's http.server on port 80 serving ODF/ver.txt, which holds the program's
#   own version, or the version given as the first argument ("ninguno" starts no web server).
# - The download server: Debian's python3-pyftpdlib on port 21, with the user and password that the
#   code names, serving public_html/ODF/OrganizadorDeFotos.exe, a copy of the freshly built program.
# - updates.example and files.example resolve to this machine (a line added to /etc/hosts).
# - stubs/ goes first on PATH, for cmd.exe and explorer.exe.
set -eu
stubs=$(cd "$(dirname "$0")" && pwd)
app=$stubs/../src/bin/Debug/net48
grep -q ' updates.example files.example' /etc/hosts || echo '127.0.0.1 updates.example files.example' >> /etc/hosts
servers=$(mktemp -d)
mkdir -p "$servers/www/ODF" "$servers/ftp/public_html/ODF"
cp "$app/OrganizadorDeFotos.exe" "$servers/ftp/public_html/ODF/"
version=${1:-$(monodis --assembly "$app/OrganizadorDeFotos.exe" | awk '/^Version:/ {print $2}')}
echo "$version" > "$servers/www/ODF/ver.txt"
trap 'kill $(jobs -p) 2>/dev/null' EXIT
if [ "$version" != ninguno ]; then
    /usr/bin/python3 -m http.server 80 --bind 127.0.0.1 -d "$servers/www" >/dev/null 2>&1 &
fi
/usr/bin/python3 -m pyftpdlib -i 127.0.0.1 -p 21 -u FTP_USER_PLACEHOLDER -P FTP_PASSWORD_PLACEHOLDER -d "$servers/ftp" >/dev/null 2>&1 &
sleep 1
cd "$app"
PATH=$stubs:$PATH MONO_IOMAP=all mono OrganizadorDeFotos.exe
# After a self-update the new program goes on running: the servers stay while it does.
while pgrep -f OrganizadorDeFotos.exe >/dev/null; do sleep 1; done
