# Sourced by start.sh and tests/run.sh: points the program at the stand-ins in this folder.
stubs=$(cd "$(dirname "${BASH_SOURCE[0]}")" && pwd)
# Shell("notepad.exe ...") finds stubs/notepad.exe on PATH.
export PATH="$stubs:$PATH"
