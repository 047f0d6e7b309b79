#!/usr/bin/env bash
# Starts the program under Mono: first the SQL Server stand-in on 127.0.0.1:14330 (a new database
# data/EvmeRel.db from src/Database/schema.sql and install.sql when none exists) when none runs,
# and a local SMTP server on 127.0.0.1:2525 (Debian's python3-aiosmtpd, each message it receives
# written into the Maildir outbox/mail; the install user's mail settings point at it) when none runs,
# then EvmeRel.exe on $DISPLAY, or on Xvfb when there is no display.
set -eu
cd "$(dirname "$0")/.."
export MONO_IOMAP=all
[ -f stubs/SqlServer/bin/SqlServer.dll ] || dotnet build stubs/SqlServer -c Release -nologo -v q
[ -f src/bin/Debug/EvmeRel.exe ] || dotnet build src -nologo -v q
mkdir -p data
if ! (exec 3<>/dev/tcp/127.0.0.1/14330) 2>/dev/null; then
  dotnet stubs/SqlServer/bin/SqlServer.dll 14330 data/EvmeRel.db src/Database/schema.sql src/Database/install.sql > data/sqlserver.log 2>&1 &
  for _ in $(seq 100); do grep -q listening data/sqlserver.log 2>/dev/null && break; sleep 0.1; done
fi
if ! (exec 3<>/dev/tcp/127.0.0.1/2525) 2>/dev/null; then
  mkdir -p outbox
  /usr/bin/python3 -m aiosmtpd -n -l 127.0.0.1:2525 -c aiosmtpd.handlers.Mailbox outbox/mail > data/smtp.log 2>&1 &
  for _ in $(seq 50); do (exec 3<>/dev/tcp/127.0.0.1/2525) 2>/dev/null && break; sleep 0.1; done
fi
if [ -n "${DISPLAY:-}" ]; then
  exec mono src/bin/Debug/EvmeRel.exe
else
  exec xvfb-run -a -s "-screen 0 1280x1024x24" mono src/bin/Debug/EvmeRel.exe
fi
