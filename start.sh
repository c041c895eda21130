#!/usr/bin/env bash
# Builds and starts GameKeyPad with the microcontroller stand-in (stubs/) at the far end of its
# serial link. The stand-in prints here what reaches it. Layout files go in the current folder.
set -e
root=$(cd "$(dirname "$0")" && pwd)
dotnet build "$root/src"
mkdir -p "$root/stubs/bin"
gcc -shared -fPIC -o "$root/stubs/bin/ptymodem.so" "$root/stubs/ptymodem.c" -ldl
run=$(mktemp -d)
"$root/stubs/microcontroller.sh" "$run/tty" &
trap 'kill $! 2>/dev/null' EXIT
while [ ! -e "$run/tty" ]; do sleep 0.1; done

# PortName names the stand-in. Mono takes a user-scoped setting only from the local user.config
# (not from WindowsApplication1.exe.config), kept under a folder named by the program's location.
exe=$root/src/bin/Debug/net48/WindowsApplication1.exe
config=$run/data/WindowsApplication1/WindowsApplication1.exe_Url_$(printf 'file://%s' "$exe" | sha1sum | cut -d' ' -f1)
mkdir -p "$config"
cat > "$config/user.config" <<CONFIG
<?xml version="1.0" encoding="utf-8"?>
<configuration>
  <userSettings>
    <WindowsApplication1.My.MySettings>
      <setting name="PortName" serializeAs="String">
        <value>$run/tty</value>
      </setting>
    </WindowsApplication1.My.MySettings>
  </userSettings>
</configuration>
CONFIG
XDG_DATA_HOME=$run/data LD_PRELOAD=$root/stubs/bin/ptymodem.so mono "$exe"
