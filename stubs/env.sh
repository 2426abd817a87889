# Environment for the stand-ins in stubs/, sourced by build.sh and start.sh (which set $here).
export PATH="$here/stubs:$PATH"
export LD_LIBRARY_PATH="$here/stubs/bin${LD_LIBRARY_PATH:+:$LD_LIBRARY_PATH}"
export MONO_ENV_OPTIONS="--profile=shellexec"
export MONO_IOMAP=all
