# Printer stand-in: a CUPS queue "PDF" (cups-pdf) as the default printer, so PrintDocument.Print() under Mono prints slips as PDF files.
# Needs packages cups, cups-client, printer-driver-cups-pdf. Safe to run again.
# Slips land in $HOME/PDF of the user who prints (root: /root/PDF).
set -e
conf=/etc/cups/cups-pdf.conf
# cups-pdf writes each user's files to its Out folder; Debian's config has "Out ${HOME}/PDF", which is
# added only if missing.
if [ -w "$conf" ] && ! grep -q '^Out ' "$conf"; then
    echo 'Out ${HOME}/PDF' >> "$conf"
fi
mkdir -p "$HOME/PDF"
if ! lpstat -r 2>/dev/null | grep -q 'is running'; then
    cupsd
    for i in $(seq 1 50); do
        lpstat -r 2>/dev/null | grep -q 'is running' && break
        sleep 0.1
    done
fi
if ! lpstat -p PDF >/dev/null 2>&1; then
    lpadmin -p PDF -E -v cups-pdf:/ -m lsb/usr/cups-pdf/CUPS-PDF_opt.ppd
fi
lpadmin -d PDF
cupsenable PDF
cupsaccept PDF
lpstat -d
