#!/bin/sh
# Stand-in for the setup of the software that this program installs: it only says that it ran, and where.
echo "Setup ran in $(pwd)"
