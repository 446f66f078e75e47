# Sourced by start.sh and tests/run.sh: starts the stand-ins in this folder for the length of
# the calling script and points the program at them.
stubs=$(cd "$(dirname "${BASH_SOURCE[0]}")" && pwd)
trap 'kill $(jobs -p) 2> /dev/null' EXIT
# Shell("notepad.exe ...") finds stubs/notepad.exe on PATH.
export PATH="$stubs:$PATH"
# The WebBrowser control loads the engine stand-in (stubs/webkit) instead of its own.
dotnet build "$stubs/webkit/mono-webkit.vbproj" -nologo -v q > /dev/null
export MONO_BROWSER_ENGINE=webkit MONO_PATH="$stubs/webkit/bin/Debug/net48${MONO_PATH:+:$MONO_PATH}"
# The water-data service stand-in answers the program's requests as their proxy.
export GAGE_READINGS="${GAGE_READINGS:-$stubs/readings.csv}" http_proxy=http://127.0.0.1:8765
/usr/bin/python3 "$stubs/waterdata.py" 8765 "$GAGE_READINGS" &
until (exec 3<> /dev/tcp/127.0.0.1/8765) 2> /dev/null; do kill -0 $! || exit 1; sleep 0.2; done
# The mail server stand-in answers for smtp.localhost (a From address at localhost) on port 587,
# with a certificate made for this run that Mono trusts for this run only.
certificates=$(mktemp -d)
openssl req -x509 -newkey rsa:2048 -nodes -days 2 -subj /CN=smtp.localhost -addext subjectAltName=DNS:smtp.localhost \
    -keyout "$certificates/smtp.key" -out "$certificates/smtp.crt" 2> /dev/null
export XDG_CONFIG_HOME="$certificates" GAGE_MAIL="${GAGE_MAIL:-$PWD/run/mail}"
cert-sync --user "$certificates/smtp.crt" > /dev/null
/usr/bin/python3 "$stubs/mailserver.py" "$certificates/smtp.crt" "$certificates/smtp.key" "$GAGE_MAIL" &
until (exec 3<> /dev/tcp/127.0.0.1/587) 2> /dev/null; do kill -0 $! || exit 1; sleep 0.2; done
