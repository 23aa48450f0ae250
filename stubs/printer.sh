#!/usr/bin/env bash
# The printer stand-in: starts cupsd and a cups-pdf queue named PDF, the default printer, which
# writes every job as a PDF into ~/PDF, when they are not running. start.sh and tests/run.sh call it.
if command -v cupsd >/dev/null; then
    pgrep -x cupsd >/dev/null || cupsd || echo "printer.sh: cupsd did not start" >&2
    for _ in $(seq 50); do lpstat -r >/dev/null 2>&1 && break; sleep 0.1; done
    lpstat -p PDF >/dev/null 2>&1 || { lpadmin -p PDF -v cups-pdf:/ -E -P /usr/share/ppd/cups-pdf/CUPS-PDF_opt.ppd &&
        lpadmin -d PDF; } || echo "printer.sh: no PDF printer queue" >&2
else
    echo "cupsd not found: printing has no printer (see README, Setup)" >&2
fi
