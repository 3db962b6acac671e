# Sourced by ./start and tests/run, with $here the repository and $BEL_RUN the folder where the
# stand-ins record what they were asked to open ($BEL_OPENED). Puts stubs/bin on PATH, and the
# browser's stand-in under the name of each address that the program opens: Mono runs an address
# only as a program of that name on PATH.
export BEL_OPENED=$BEL_RUN/opened.log
mkdir -p "$BEL_RUN/links"
for address in $(grep -ohE 'Process\.Start\("https?://[^"]+' "$here"/src/*.vb | cut -d'"' -f2 | sort -u); do
    mkdir -p "$(dirname "$BEL_RUN/links/$address")"
    ln -sf "$here/stubs/bin/browser" "$BEL_RUN/links/$address"
done
export PATH=$BEL_RUN/links:$here/stubs/bin:$PATH
