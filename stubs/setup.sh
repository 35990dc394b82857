# Sourced by test.sh and start.sh from the project's folder: builds the stand-in for winspool.drv where Mono
# finds it (build/, put on LD_LIBRARY_PATH), and gives the print dialog a printer: cupsd (as root), with a raw
# queue LabelPrinter made the default.
mkdir -p build
gcc -shared -fPIC -o build/libwinspool.drv.so stubs/winspool.c
export LD_LIBRARY_PATH="$PWD/build${LD_LIBRARY_PATH:+:$LD_LIBRARY_PATH}"
pgrep -x cupsd >/dev/null || cupsd
for _ in $(seq 50); do lpstat -r | grep -qx "scheduler is running" && break; sleep 0.2; done
lpadmin -p LabelPrinter -E -v file:///dev/null -m raw 2>/dev/null
lpadmin -d LabelPrinter
