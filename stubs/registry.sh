#!/bin/bash
# Stand-in for the Windows registry keys that Kryptos reads and writes (HKEY_LOCAL_MACHINE).
# Mono keeps HKLM as folders under $MONO_REGISTRY_PATH/LocalMachine, each key's values in values.xml.
# This fills such a folder from this machine: one CentralProcessor key per CPU with
# ~mhz, ProcessorNameString, VendorIdentifier and Identifier, and the empty Run key.
# Usage: stubs/registry.sh FOLDER   (then start with MONO_REGISTRY_PATH=FOLDER)
set -e
root=${1:?usage: registry.sh FOLDER}/LocalMachine
cpus="$root/hardware/description/system/centralprocessor"
rm -rf "$cpus"
mkdir -p "$cpus" "$root/software/microsoft/windows/currentversion/run"

lscpu_value() { LC_ALL=C lscpu | sed -n "s/^$1: *//p" | head -n1; }
xml() { sed -e 's/&/\&amp;/g' -e 's/</\&lt;/g' -e 's/>/\&gt;/g'; }

n=0
while [ "$n" -lt "$(nproc --all)" ]; do
    # The block of /proc/cpuinfo for processor n, read as "key: value" lines.
    block=$(awk -v n="$n" '/^processor/ {p = ($3 == n)} p' /proc/cpuinfo)
    field() { printf '%s\n' "$block" | sed -n "s/^$1[[:space:]]*: *//p" | head -n1; }
    name=$(field 'model name'); [ -n "$name" ] || name=$(lscpu_value 'Model name')
    vendor=$(field 'vendor_id'); [ -n "$vendor" ] || vendor=$(lscpu_value 'Vendor ID')
    family=$(field 'cpu family'); [ -n "$family" ] || family=$(field 'CPU architecture')
    model=$(field 'model'); [ -n "$model" ] || model=$(field 'CPU part')
    stepping=$(field 'stepping'); [ -n "$stepping" ] || stepping=$(field 'CPU revision')
    mhz=$(field 'cpu MHz')
    [ -n "$mhz" ] || mhz=$(lscpu_value 'CPU max MHz')
    [ -n "$mhz" ] || mhz=$(( $(cat /sys/devices/system/cpu/cpu$n/cpufreq/cpuinfo_max_freq 2>/dev/null || echo 0) / 1000 ))
    mkdir -p "$cpus/$n"
    cat > "$cpus/$n/values.xml" <<XML
<values>
<value name="~mhz" type="int">${mhz%.*}</value>
<value name="ProcessorNameString" type="string">$(printf '%s' "$name" | xml)</value>
<value name="VendorIdentifier" type="string">$(printf '%s' "$vendor" | xml)</value>
<value name="Identifier" type="string">$(printf '%s Family %s Model %s Stepping %s' "$(uname -m)" "$family" "$model" "$stepping" | xml)</value>
</values>
XML
    n=$((n + 1))
done
