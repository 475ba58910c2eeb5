#!/usr/bin/env bash
# A local SMTP server to try the program's e-mail: Debian's python3-aiosmtpd on 127.0.0.1 only. It prints each
# message it receives (headers with the recipient, subject, body, attachments base64-encoded). Stop it with Ctrl+C.
# Usage: bash scripts/mailserver.sh [port]   (default 2525)
set -euo pipefail
/usr/bin/python3 -c "import aiosmtpd" 2>/dev/null || { apt-get update -qq && DEBIAN_FRONTEND=noninteractive apt-get install -y -qq python3-aiosmtpd >/dev/null; }
exec /usr/bin/python3 -m aiosmtpd -n -l "127.0.0.1:${1:-2525}"
