#!/bin/sh
# STAND-IN for the Windows print spooler: starts CUPS, adds the queue DP-DS820 (and any extra
# printer names given as arguments) printing into /var/spool/dp-ds820/<queue>-<job>.ps, and
# records each queue's port (USB001, USB002 ...) where Windows keeps it, in Mono's registry:
# HKLM\SYSTEM\CurrentControlSet\Control\Print\Printers\<name>, value Port.
set -e
here=$(cd "$(dirname "$0")" && pwd)
out=/var/spool/dp-ds820
install -m 0755 "$here/dpfile" /usr/lib/cups/backend/dpfile
mkdir -p "$out" && chmod 1777 "$out"
if ! lpstat -r 2>/dev/null | grep -q "is running"; then
    (cupsd || /usr/sbin/cupsd) 
    for i in $(seq 1 50); do lpstat -r 2>/dev/null | grep -q "is running" && break; sleep 0.2; done
fi
n=1
for name in DP-DS820 "$@"; do
    lpadmin -p "$name" -E -v "dpfile:$out" -P "$here/DP-DS820.ppd"
    cupsenable "$name"; cupsaccept "$name"
    key=/etc/mono/registry/LocalMachine/system/currentcontrolset/control/print/printers/$(echo "$name" | tr 'A-Z' 'a-z')
    mkdir -p "$key"
    printf '<values>\n<value name="Port"\ntype="string">USB%03d</value>\n</values>\n' "$n" > "$key/values.xml"
    n=$((n + 1))
done
lpadmin -d DP-DS820
