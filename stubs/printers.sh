#!/bin/bash
# Stand-in for the Windows printers: starts CUPS when it is not running and sets up a default
# cups-pdf printer (its jobs become PDF files in ~/PDF) and a printer named exactly
# "Microsoft Print to PDF", the name that 印刷クラス.PDFで印刷 asks for. Safe to run twice.
PPD=/usr/share/ppd/cups-pdf/CUPS-PDF_opt.ppd
NAME="Microsoft Print to PDF"
if ! grep -q "<Printer $NAME>" /etc/cups/printers.conf 2>/dev/null; then
    # lpadmin refuses a name with spaces: cupsd reads it from printers.conf while it is stopped.
    pkill -x cupsd; sleep 1
    cp "$PPD" "/etc/cups/ppd/$NAME.ppd"
    cat >> /etc/cups/printers.conf <<CONF
<Printer $NAME>
Info $NAME
DeviceURI cups-pdf:/
State Idle
Accepting Yes
Shared No
</Printer>
CONF
fi
pgrep -x cupsd > /dev/null || { cupsd; sleep 1; }
lpstat -p PDF > /dev/null 2>&1 || lpadmin -p PDF -E -v cups-pdf:/ -P "$PPD" 2> /dev/null
lpoptions -d PDF > /dev/null 2>&1
