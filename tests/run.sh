#!/usr/bin/env bash
# Builds NetWork and its tests, then runs the tests under Xvfb (with openbox, so windows can be
# minimized) inside a test network of the project's own: network namespaces joined by a veth
# pair, so that no ping or connection leaves this machine. Run as root.
set -euo pipefail
cd "$(dirname "$0")/.."
dotnet build tests/NetWork.Tests.vbproj -nologo -v q
packages=$(dotnet nuget locals global-packages -l | sed 's/^global-packages: //')
runner="$packages/xunit.runner.console/2.9.3/tools/net472/xunit.console.exe"

# The program's host, and a second namespace holding its gateway, two DNS servers and a neighbour.
host=nwtest-host peer=nwtest-peer
export NETWORK_TEST_HOST=10.77.0.2 NETWORK_TEST_GATEWAY=10.77.0.1 NETWORK_TEST_DNS=10.77.0.53 NETWORK_TEST_DNS2=10.77.0.54
export NETWORK_TEST_NEIGHBOUR=10.77.0.7 NETWORK_TEST_UNUSED=10.77.0.9 NETWORK_TEST_ADAPTER=nwtest0
cleanup() {
  ip netns del $host 2>/dev/null || true
  ip netns del $peer 2>/dev/null || true
  rm -rf /etc/netns/$host
}
cleanup
trap cleanup EXIT
ip netns add $host
ip netns add $peer
ip link add $NETWORK_TEST_ADAPTER netns $host type veth peer name nwtest1 netns $peer
ip -n $host addr add $NETWORK_TEST_HOST/24 dev $NETWORK_TEST_ADAPTER
ip -n $host link set lo up
ip -n $host link set $NETWORK_TEST_ADAPTER up
ip -n $host route add default via $NETWORK_TEST_GATEWAY
for a in $NETWORK_TEST_GATEWAY $NETWORK_TEST_DNS $NETWORK_TEST_DNS2 $NETWORK_TEST_NEIGHBOUR; do
  ip -n $peer addr add $a/24 dev nwtest1
done
ip -n $peer link set lo up
ip -n $peer link set nwtest1 up
mkdir -p /etc/netns/$host
printf 'nameserver %s\n' $NETWORK_TEST_DNS $NETWORK_TEST_DNS2 > /etc/netns/$host/resolv.conf
printf '127.0.0.1 localhost\n%s %s\n' $NETWORK_TEST_HOST "$(hostname)" > /etc/netns/$host/hosts

ip netns exec $host xvfb-run -a sh -c 'openbox >/dev/null 2>&1 & mono "$1" tests/bin/Debug/net48/NetWork.Tests.dll' sh "$runner"
