#!/usr/bin/env bash
# Stand-in for the CAD host program, which is not rebuilt here: it does only the host's part.
# It puts the drawing data (stubs/jwc_temp.txt, or the file given) into the working folder as
# jwc_temp.txt, removes an old temp.txt, starts the built program there under Mono and, when it
# ends, prints the temp.txt that the host would read back. The working folder stays between runs
# (LLGS.set lives there); JWC_WORK points it elsewhere.
set -e
here=$(cd "$(dirname "$0")" && pwd)
work=${JWC_WORK:-$here/work}
data=$(realpath "${1:-$here/jwc_temp.txt}")
mkdir -p "$work"
cd "$work"
cp "$data" jwc_temp.txt
rm -f temp.txt
mono "$here/../src/bin/Debug/net48/jwChAttr2.exe"
if [ -f temp.txt ]; then iconv -f SHIFT_JIS -t UTF-8 temp.txt; fi
