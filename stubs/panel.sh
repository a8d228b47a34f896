# Stand-in for the Windows CE web panel that the configurator runs on; source it (bash).
# It lays out the panel's folders and tools at the machine's root (MONO_IOMAP=all maps the code's
# "\Windows\StartUp\..." to "/Windows/StartUp/...") and points Mono's registry at a scratch copy
# of stubs/registry, so that no run changes stubs/ or the machine's own registry.
here=$(cd "$(dirname "${BASH_SOURCE[0]}")" && pwd)
mkdir -p /Windows/StartUp/pre-config /Windows/StartUp/post-config /StorageCard/Micro-Browser
tools="/System/Velvizo EPC/Software/Lanverex PCD Web Panel Manager"
mkdir -p "$tools" "/System/Velvizo EPC/Software/Support/VNC"
for t in TSCAL.EXE ROTATE.EXE REBOOT.EXE; do cp "$here/tools/tool" "$tools/$t"; done
cp "$here/tools/BeVNC.exe" "/System/Velvizo EPC/Software/Support/VNC/BeVNC.exe"
export PANEL_SCRATCH=$(mktemp -d)
mkdir -p "$PANEL_SCRATCH/home/.mono/registry"
cp -r "$here/registry/LocalMachine" "$PANEL_SCRATCH/"
cp -r "$here/registry/CurrentUser" "$PANEL_SCRATCH/home/.mono/registry/"
export MONO_REGISTRY_PATH=$PANEL_SCRATCH HOME=$PANEL_SCRATCH/home MONO_IOMAP=all
export PANEL_TOOL_LOG=$PANEL_SCRATCH/tools.log
