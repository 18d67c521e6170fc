#!/usr/bin/env bash
# Builds every part and runs the tests under Mono; xvfb gives the dialogs a display.
# The network search tests run inside two network namespaces made here (needs root and iproute2):
# qs-scan with the adapters 192.168.77.1/24 and 192.168.78.1/24, qs-dev with the QS525 stand-in at 192.168.77.2.
set -euo pipefail
cd "$(dirname "$0")"
export MONO_IOMAP=all
dotnet build zalmeno.slnx -nologo -v q -clp:ErrorsOnly
runner="$(dotnet nuget locals global-packages -l | sed "s/^global-packages: //")xunit.runner.console/2.9.3/tools/net48/xunit.console.exe"
tests="mono $runner tests/bin/Debug/net48/Tests.dll -parallel none -noappdomain"
mkdir -p out && rm -f out/*.xml
status=0
xvfb-run -a $tests -notrait Category=Netns -xml out/tests.xml || status=$?

netns_down() {
  [ -n "${device_pid:-}" ] && kill "$device_pid" 2>/dev/null || true
  ip netns del qs-scan 2>/dev/null || true
  ip netns del qs-dev 2>/dev/null || true
  rm -rf /etc/netns/qs-scan
}
netns_down
trap netns_down EXIT
ip netns add qs-scan
ip netns add qs-dev
mkdir -p /etc/netns/qs-scan && echo "nameserver 127.0.0.1" > /etc/netns/qs-scan/resolv.conf
ip link add qs-scan0 type veth peer name qs-dev0
ip link add qs-scan1 type veth peer name qs-dev1
ip link set qs-scan0 netns qs-scan; ip link set qs-scan1 netns qs-scan
ip link set qs-dev0 netns qs-dev; ip link set qs-dev1 netns qs-dev
ip -n qs-scan addr add 192.168.77.1/24 dev qs-scan0; ip -n qs-scan addr add 192.168.78.1/24 dev qs-scan1
ip -n qs-dev addr add 192.168.77.2/24 dev qs-dev0; ip -n qs-dev addr add 192.168.78.2/24 dev qs-dev1
for ns in qs-scan qs-dev; do
  for dev in $(ip -n $ns -o link show | awk -F': ' '{print $2}' | cut -d@ -f1); do ip -n $ns link set "$dev" up; done
done
ip netns exec qs-dev mono stubs/QS525Host/bin/Debug/net48/QS525Host.exe 192.168.77.2 1257 QS525-0077 < /dev/null > out/qs-dev.log 2>&1 &
device_pid=$!
for i in $(seq 50); do grep -q listening out/qs-dev.log 2>/dev/null && break; sleep 0.2; done
ip netns exec qs-scan xvfb-run -a $tests -trait Category=Netns -xml out/tests-netns.xml || status=$?

counts=$(cat out/tests*.xml | grep -o '<assembly [^>]*' | awk '{ match($0, / passed="[0-9]+"/); p += substr($0, RSTART + 9, RLENGTH - 10); match($0, / failed="[0-9]+"/); f += substr($0, RSTART + 9, RLENGTH - 10) } END { print p + 0, f + 0 }')
read -r passed failed <<< "$counts"
echo "tests: ${passed:-0} passed, ${failed:-0} failed"
exit $status
