#!/usr/bin/env bash
# Stand-in printer (a device, so not rebuilt): starts CUPS and adds a cups-pdf queue "PDF" as the
# default printer. What the program prints lands as a PDF in ~/PDF. Mono reports cups-pdf's own A4 as
# a custom size, so the queue gets a copy of its PPD whose A4 is "595.5 842" (PaperKind.A4); A3 is as
# cups-pdf has it. Usage: stubs/printer.sh [A4|A3]  - the queue's default paper size (A4 if none).
set -e
size=${1:-A4}
ppd=/tmp/cups-pdf-a4.ppd
sed -e 's/"595 842"/"595.5 842"/' -e "s/^\*Default\(PageSize\|PageRegion\|ImageableArea\|PaperDimension\): A4/*Default\1: $size/" \
  /usr/share/ppd/cups-pdf/CUPS-PDF_opt.ppd > "$ppd"
pgrep -x cupsd >/dev/null || cupsd
for _ in $(seq 1 50); do lpstat -r 2>/dev/null | grep -q "is running" && break; sleep 0.2; done
lpadmin -p PDF -E -v cups-pdf:/ -P "$ppd"
lpadmin -d PDF
mkdir -p "$HOME/PDF"
