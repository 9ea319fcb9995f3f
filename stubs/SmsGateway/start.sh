#!/bin/bash
# Starts the SMS gateway stand-in of this folder on 127.0.0.1:15080 (the program's SMS_GATEWAY setting);
# each message it receives is one line of ${IXLELIN_SMSLOG:-/var/tmp/ixlelin-sms.log}. Does nothing if it is running.
set -e
cd "$(dirname "$0")"
LOG=${IXLELIN_SMSLOG:-/var/tmp/ixlelin-sms.log}
listening() { (exec 3<>/dev/tcp/127.0.0.1/15080) 2>/dev/null; }
listening && exit 0
dotnet build -c Release -v q --nologo >/dev/null
nohup dotnet bin/Release/net10.0/SmsGateway.dll 15080 "$LOG" >"$LOG.out" 2>&1 &
for i in $(seq 60); do listening && exit 0; sleep 0.5; done
echo "SMS gateway stand-in did not start; see $LOG.out" >&2
exit 1
