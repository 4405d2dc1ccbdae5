#!/bin/bash
# Stand-in for the printer: a CUPS PDF printer (Debian's printer-driver-cups-pdf) that the program prints to.
# Its PPD is derived here from the installed cups-pdf PPD: A4 as "595.5 842" and A5 as "420 595.5" points
# (so Mono reports PaperKind A4 and A5) and an envelope EnvChou3 of "340 666" points (472 x 925 in 1/100 inch).
# Run as root: stubs/printer/setup.sh. PDFs land in $OUT_DIR/<user name> (default /var/spool/cups-pdf/root for root).
set -e
PRINTER=${PRINTER:-PDF}
OUT_DIR=${OUT_DIR:-/var/spool/cups-pdf}

if ! command -v cupsd >/dev/null || ! dpkg -s printer-driver-cups-pdf >/dev/null 2>&1; then
    apt-get update -q && DEBIAN_FRONTEND=noninteractive apt-get install -y -q cups printer-driver-cups-pdf
fi

CONF=/etc/cups/cups-pdf.conf
if ! grep -qx "Out $OUT_DIR/\${USER}" "$CONF"; then
    sed -i -E "s|^#?Out .*|Out $OUT_DIR/\${USER}|" "$CONF"
fi

if ! lpstat -r 2>/dev/null | grep -q "is running"; then
    mkdir -p /run/cups
    pgrep -x cupsd >/dev/null || cupsd
    for _ in $(seq 50); do lpstat -r 2>/dev/null | grep -q "is running" && break; sleep 0.2; done
fi

if ! grep -q EnvChou3 "/etc/cups/ppd/$PRINTER.ppd" 2>/dev/null; then
    SRC=/usr/share/ppd/cups-pdf/CUPS-PDF_opt.ppd
    [ -f "$SRC" ] || SRC=$(find /usr/share/ppd /usr/share/cups -name 'CUPS-PDF_opt.ppd' | head -1)
    PPD=$(mktemp --suffix=.ppd)
    awk '
        /^\*(PageSize|PageRegion|ImageableArea|PaperDimension) A4\// { gsub(/595 842/, "595.5 842") }
        /^\*(PageSize|PageRegion|ImageableArea|PaperDimension) A5\// {
            gsub(/421 595/, "420 595.5"); print
            line = $0; sub(/ A5\/A5:.*/, "", line)
            if (line ~ /PageSize|PageRegion/) v = "\"<</PageSize[340 666]/ImagingBBox null>>setpagedevice\""
            else if (line ~ /ImageableArea/) v = "\"0 0 340 666\""
            else v = "\"340 666\""
            print line " EnvChou3/Envelope Chou #3: " v
            next
        }
        { print }' "$SRC" > "$PPD"
    lpadmin -p "$PRINTER" -E -v cups-pdf:/ -P "$PPD"
    rm -f "$PPD"
fi

[ "$(lpstat -d 2>/dev/null | awk '{print $NF}')" = "$PRINTER" ] || lpadmin -d "$PRINTER"
echo "Printer $PRINTER is the default; PDFs land in $OUT_DIR/<user name>/"
