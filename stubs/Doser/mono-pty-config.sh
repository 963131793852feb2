#!/usr/bin/env bash
# Writes /tmp/mono-pty.config: a copy of /etc/mono/config with which Mono 6.8 can open a
# pseudo-terminal. Every Mono process that opens a port (the program, the stand-in, the tests)
# runs with MONO_CONFIG=/tmp/mono-pty.config.
set -e
config=/tmp/mono-pty.config
# Mono 6.8 sets the modem lines on Open with an ioctl that a pseudo-terminal refuses. Map the
# native set_signal to a call that succeeds (getpid); a dllmap with entries maps only those
# entries, so the other serial functions are listed too.
entries='<dllentry dll="libc.so.6" name="set_signal" target="getpid"/>'
for f in open_serial read_serial write_serial close_serial poll_serial set_attributes \
         get_bytes_in_buffer discard_buffer get_signals breakprop is_baud_rate_legal; do
    entries+="<dllentry dll=\"/usr/lib/libMonoPosixHelper.so\" name=\"$f\" target=\"$f\"/>"
done
sed "s|<dllmap dll=\"MonoPosixHelper\" target=\"\$mono_libdir/libMonoPosixHelper.so\" os=\"!windows\" */>|<dllmap dll=\"MonoPosixHelper\" target=\"\$mono_libdir/libMonoPosixHelper.so\" os=\"!windows\">$entries</dllmap>|" \
    /etc/mono/config > "$config"
grep -q set_signal "$config"
