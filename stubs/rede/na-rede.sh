#!/usr/bin/env bash
# Stand-in for the station's network: MireVio shows the host's second address, which Mono gives only where the
# host has two. Runs COMMAND in a network namespace of the project's own whose interface holds two addresses
# (loopback up), and removes the namespace when the command ends.
#   na-rede.sh COMMAND [ARGS...]
set -u
ns=cubagem$$ veth=cub$$
ip netns add "$ns" || exit 1
trap 'ip netns del "$ns"' EXIT
ip link add "${veth}a" type veth peer name "${veth}b" netns "$ns"
ip link set "${veth}a" up
ip -n "$ns" addr add 192.168.77.2/24 dev "${veth}b"
ip -n "$ns" addr add 192.168.77.3/24 dev "${veth}b"
ip -n "$ns" link set "${veth}b" up
ip -n "$ns" link set lo up
ip netns exec "$ns" "$@"
