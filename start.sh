#!/usr/bin/env bash
# Starts the program: bash start.sh <company> <user> <password>, e.g. bash start.sh 01 admin admin
# (run it under X, or under Xvfb with xvfb-run). CRM_DRIVE_C is the folder that stands for drive C:
# (default ./c beside this script); Mono keeps its registry there too, with the empty installer
# products key that every Windows machine has, which the licence check reads.
here=$(cd "$(dirname "$0")" && pwd)
export LANG=it_IT.UTF-8
export CRM_DRIVE_C=${CRM_DRIVE_C:-$here/c}
export MONO_REGISTRY_PATH=${MONO_REGISTRY_PATH:-$CRM_DRIVE_C/registry}
mkdir -p "$MONO_REGISTRY_PATH/LocalMachine/software/microsoft/windows/currentversion/installer/userdata/s-1-5-18/products"
cd "$CRM_DRIVE_C" || exit 1
exec mono "$here/007_GEstioneCRM/src/bin/Debug/net48/GEstioneCRM.exe" "$@"
