#!/usr/bin/env bash
# Stand-in for the RF receiver: socat makes a pseudo-terminal, links the program's end as the port
# COMn (COM1 unless another is named) in the working directory, where Mono looks for the port, and
# sends each line read on standard input to that port, ended by CR LF.
exec socat -u STDIN "pty,raw,echo=0,link=${1:-COM1},crlf"
