# Sourced by test.sh and start.sh: starts each stand-in of stubs/ on 127.0.0.1 (see README).
